/*
 * Declares a wrapper class for a COM object. Creating an instance with new asks COM to activate
 * the class registered under the Guid below. Every member is an extern stub, and the runtime
 * marshals each call into that COM object, so all behaviour, validation and state live in the COM
 * server. The public virtual methods serve callers that use the class type directly. The explicit
 * implementations let code that holds IAutoAppObject through IAutoAppObject8 reach the same object
 * through that interface's own slots. Strings cross as BSTRs and interface results as COM
 * interface pointers.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace BpNT
{
	/// <summary>
	/// ComImport makes this Guid the CLSID used for activation, so changing it points the wrapper
	/// at a different COM class. ClassInterfaceType.None means no class interface is generated, so
	/// COM-side callers see only the listed interfaces.
	/// </summary>
	[ComImport]
	[Guid("50FA36A7-BBBA-45EB-9EF4-5C4A894DA4A1")]
	[ClassInterface(ClassInterfaceType.None)]
	public class AutoAppObjectClass : IAutoAppObject9, AutoAppObject, IAutoAppObject, IAutoAppObject2, IAutoAppObject3, IAutoAppObject4, IAutoAppObject5, IAutoAppObject6, IAutoAppObject7, IAutoAppObject8
	{
		/// <summary>
		/// DispId values identify each public member for IDispatch calls and must match the
		/// server's dispatch ids. Renumbering one would send a late-bound call to the wrong member.
		/// A failing HRESULT from any of these stubs surfaces as a COMException.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		public virtual extern uint GetAppProcessId();

		/// <summary>
		/// The AppVariablen value is passed as its underlying integer, and the int result is
		/// whatever the server returns.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(301)]
		public virtual extern int GetAppVar([In] AppVariablen Variable);

		/// <summary>
		/// FullPath is marshalled as an In-only BSTR, so nothing the server does to it is copied
		/// back. Kind crosses as an unsigned 32-bit value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(401)]
		public virtual extern void SetAccess([MarshalAs(UnmanagedType.BStr), In] string FullPath, [In] uint Kind);

		/// <summary>
		/// On COM interop methods a bool is marshalled by default as a VARIANT_BOOL, not as a
		/// four-byte BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(501)]
		public virtual extern void SetDebugLLToFile([In] bool aValue);

		/// <summary>
		/// This method takes no arguments and returns nothing, so a failure can reach the caller
		/// only as the COMException raised from a failing HRESULT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(601)]
		public virtual extern void ProgrammEinrichtung();

		/// <summary>
		/// aMandantNr crosses as a BSTR, and a null string is passed as a null BSTR without any
		/// managed-side check.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(602)]
		public virtual extern void ProgrammWartung([MarshalAs(UnmanagedType.BStr), In] string aMandantNr);

		/// <summary>
		/// The returned interface pointer is wrapped in a runtime-callable wrapper typed as
		/// AutoDataSet. User and Password go across as In-only BSTRs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(603)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern AutoDataSet AddUser([MarshalAs(UnmanagedType.BStr), In] string User, [MarshalAs(UnmanagedType.BStr), In] string Password);

		/// <summary>
		/// COM calls are positional, so the order of the four BSTR arguments and the two 32-bit
		/// integers FiBuPeriode and FiBuWJahr must match the server's signature exactly.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(604)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern AutoDataSet AddMandant([MarshalAs(UnmanagedType.BStr), In] string Mandantennummer, [MarshalAs(UnmanagedType.BStr), In] string KuBez, [MarshalAs(UnmanagedType.BStr), In] string Name2, [MarshalAs(UnmanagedType.BStr), In] string Kontenplan, [In] int FiBuPeriode, [In] int FiBuWJahr);

		/// <summary>
		/// The returned interface pointer is wrapped as BpException and comes from the server, not
		/// from any managed exception.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(201)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern BpException LastErrorObj();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(701)]
		public virtual extern bool HatZahlungsverkehrMitBetragUndKtoNr();

		/// <summary>
		/// IBAN goes in, and BLZ, Kto and Message come back as out BSTRs. The marshaller converts
		/// each one to a managed string and frees it. The bool result comes straight from the
		/// server, and the wrapper does not check it or the out values.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1101)]
		public virtual extern bool IBANToBLZKto([MarshalAs(UnmanagedType.BStr), In] string IBAN, [MarshalAs(UnmanagedType.BStr), Out] out string BLZ, [MarshalAs(UnmanagedType.BStr), Out] out string Kto, [MarshalAs(UnmanagedType.BStr), Out] out string Message);

		/// <summary>
		/// This works in the other direction from IBANToBLZKto. Land, as a 32-bit integer, plus BLZ
		/// and Kto go in, and IBAN and Message come out. DispIds 1101 to 1103 form one consecutive
		/// group.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1102)]
		public virtual extern bool BLZKtoToIBAN([In] int Land, [MarshalAs(UnmanagedType.BStr), In] string BLZ, [MarshalAs(UnmanagedType.BStr), In] string Kto, [MarshalAs(UnmanagedType.BStr), Out] out string IBAN, [MarshalAs(UnmanagedType.BStr), Out] out string Message);

		/// <summary>
		/// Only Message is written back. The bool is the server's verdict, passed through
		/// unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1103)]
		public virtual extern bool CheckIBAN([MarshalAs(UnmanagedType.BStr), In] string IBAN, [MarshalAs(UnmanagedType.BStr), Out] out string Message);

		/// <summary>
		/// Application and Parent have no public counterpart, so they can be reached only through
		/// an interface reference. Each getter returns the server's object wrapped as
		/// IAutoApplication or IAutoBase.
		/// </summary>
		extern IAutoApplication IAutoAppObject.Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		extern IAutoBase IAutoAppObject.Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// This is an explicit implementation, so a call made through an IAutoAppObject reference
		/// dispatches through that interface's own slots rather than through the public
		/// GetAppProcessId. Both paths reach the same server object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern uint IAutoAppObject.GetAppProcessId();

		/// <summary>
		/// The explicit members here for IAutoAppObject2 repeat those of IAutoAppObject and add
		/// GetAppVar. Each later interface up to IAutoAppObject8 repeats its predecessor's members
		/// and adds more, which is why every interface gets its own full set of stubs.
		/// </summary>
		extern IAutoApplication IAutoAppObject2.Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		extern IAutoBase IAutoAppObject2.Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern uint IAutoAppObject2.GetAppProcessId();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern int IAutoAppObject2.GetAppVar([In] AppVariablen Variable);

		extern IAutoApplication IAutoAppObject3.Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		extern IAutoBase IAutoAppObject3.Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern uint IAutoAppObject3.GetAppProcessId();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern int IAutoAppObject3.GetAppVar([In] AppVariablen Variable);

		/// <summary>
		/// SetAccess first appears among the explicit members with IAutoAppObject3.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject3.SetAccess([MarshalAs(UnmanagedType.BStr), In] string FullPath, [In] uint Kind);

		extern IAutoApplication IAutoAppObject4.Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		extern IAutoBase IAutoAppObject4.Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern uint IAutoAppObject4.GetAppProcessId();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern int IAutoAppObject4.GetAppVar([In] AppVariablen Variable);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject4.SetAccess([MarshalAs(UnmanagedType.BStr), In] string FullPath, [In] uint Kind);

		/// <summary>
		/// SetDebugLLToFile first appears with IAutoAppObject4, so callers that hold only an older
		/// interface cannot reach it without a cast.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject4.SetDebugLLToFile([In] bool aValue);

		extern IAutoApplication IAutoAppObject5.Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		extern IAutoBase IAutoAppObject5.Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern uint IAutoAppObject5.GetAppProcessId();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern int IAutoAppObject5.GetAppVar([In] AppVariablen Variable);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject5.SetAccess([MarshalAs(UnmanagedType.BStr), In] string FullPath, [In] uint Kind);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject5.SetDebugLLToFile([In] bool aValue);

		/// <summary>
		/// IAutoAppObject5 adds ProgrammEinrichtung, AddUser, AddMandant and ProgrammWartung in one
		/// step.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject5.ProgrammEinrichtung();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern AutoDataSet IAutoAppObject5.AddUser([MarshalAs(UnmanagedType.BStr), In] string User, [MarshalAs(UnmanagedType.BStr), In] string Password);

		/// <summary>
		/// This has the same signature as the public AddMandant, but it is a separate explicit stub
		/// reached through IAutoAppObject5.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern AutoDataSet IAutoAppObject5.AddMandant([MarshalAs(UnmanagedType.BStr), In] string Mandantennummer, [MarshalAs(UnmanagedType.BStr), In] string KuBez, [MarshalAs(UnmanagedType.BStr), In] string Name2, [MarshalAs(UnmanagedType.BStr), In] string Kontenplan, [In] int FiBuPeriode, [In] int FiBuWJahr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject5.ProgrammWartung([MarshalAs(UnmanagedType.BStr), In] string aMandantNr);

		extern IAutoApplication IAutoAppObject6.Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		extern IAutoBase IAutoAppObject6.Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern uint IAutoAppObject6.GetAppProcessId();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern int IAutoAppObject6.GetAppVar([In] AppVariablen Variable);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject6.SetAccess([MarshalAs(UnmanagedType.BStr), In] string FullPath, [In] uint Kind);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject6.SetDebugLLToFile([In] bool aValue);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject6.ProgrammEinrichtung();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern AutoDataSet IAutoAppObject6.AddUser([MarshalAs(UnmanagedType.BStr), In] string User, [MarshalAs(UnmanagedType.BStr), In] string Password);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern AutoDataSet IAutoAppObject6.AddMandant([MarshalAs(UnmanagedType.BStr), In] string Mandantennummer, [MarshalAs(UnmanagedType.BStr), In] string KuBez, [MarshalAs(UnmanagedType.BStr), In] string Name2, [MarshalAs(UnmanagedType.BStr), In] string Kontenplan, [In] int FiBuPeriode, [In] int FiBuWJahr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject6.ProgrammWartung([MarshalAs(UnmanagedType.BStr), In] string aMandantNr);

		/// <summary>
		/// HatZahlungsverkehrMitBetragUndKtoNr first appears with IAutoAppObject6.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IAutoAppObject6.HatZahlungsverkehrMitBetragUndKtoNr();

		extern IAutoApplication IAutoAppObject7.Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		extern IAutoBase IAutoAppObject7.Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern uint IAutoAppObject7.GetAppProcessId();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern int IAutoAppObject7.GetAppVar([In] AppVariablen Variable);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject7.SetAccess([MarshalAs(UnmanagedType.BStr), In] string FullPath, [In] uint Kind);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject7.SetDebugLLToFile([In] bool aValue);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject7.ProgrammEinrichtung();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern AutoDataSet IAutoAppObject7.AddUser([MarshalAs(UnmanagedType.BStr), In] string User, [MarshalAs(UnmanagedType.BStr), In] string Password);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern AutoDataSet IAutoAppObject7.AddMandant([MarshalAs(UnmanagedType.BStr), In] string Mandantennummer, [MarshalAs(UnmanagedType.BStr), In] string KuBez, [MarshalAs(UnmanagedType.BStr), In] string Name2, [MarshalAs(UnmanagedType.BStr), In] string Kontenplan, [In] int FiBuPeriode, [In] int FiBuWJahr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject7.ProgrammWartung([MarshalAs(UnmanagedType.BStr), In] string aMandantNr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IAutoAppObject7.HatZahlungsverkehrMitBetragUndKtoNr();

		/// <summary>
		/// The indexer is declared only for IAutoAppObject7 and IAutoAppObject8 and has no public
		/// form. The PropPropertys index crosses as its integer value. The element is marshalled as
		/// a VARIANT, because UnmanagedType.Struct on object means VARIANT.
		/// </summary>
		extern object IAutoAppObject7.this[[In] PropPropertys Index]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			// The setter converts the managed value to a VARIANT. The value must be a type that a
			// VARIANT can hold, or marshalling fails before the server is reached.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			set;
		}

		extern IAutoApplication IAutoAppObject8.Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		extern IAutoBase IAutoAppObject8.Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern uint IAutoAppObject8.GetAppProcessId();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern int IAutoAppObject8.GetAppVar([In] AppVariablen Variable);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject8.SetAccess([MarshalAs(UnmanagedType.BStr), In] string FullPath, [In] uint Kind);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject8.SetDebugLLToFile([In] bool aValue);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject8.ProgrammEinrichtung();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern AutoDataSet IAutoAppObject8.AddUser([MarshalAs(UnmanagedType.BStr), In] string User, [MarshalAs(UnmanagedType.BStr), In] string Password);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		extern AutoDataSet IAutoAppObject8.AddMandant([MarshalAs(UnmanagedType.BStr), In] string Mandantennummer, [MarshalAs(UnmanagedType.BStr), In] string KuBez, [MarshalAs(UnmanagedType.BStr), In] string Name2, [MarshalAs(UnmanagedType.BStr), In] string Kontenplan, [In] int FiBuPeriode, [In] int FiBuWJahr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IAutoAppObject8.ProgrammWartung([MarshalAs(UnmanagedType.BStr), In] string aMandantNr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IAutoAppObject8.HatZahlungsverkehrMitBetragUndKtoNr();

		/// <summary>
		/// This repeats the IAutoAppObject7 indexer, with the same VARIANT marshalling in both
		/// directions.
		/// </summary>
		extern object IAutoAppObject8.this[[In] PropPropertys Index]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			set;
		}

		/// <summary>
		/// LastErrorObj first appears among the explicit members with IAutoAppObject8. The order of
		/// the attributes has no effect.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern BpException IAutoAppObject8.LastErrorObj();
	}
}
