/*
 * Declares the .NET side of a COM automation server's type library. It holds packed structs, enums
 * whose integer values are what actually crosses the COM boundary, and dual interfaces whose
 * members have no .NET body. Every interface member is marked InternalCall with a Runtime code
 * type, so the runtime forwards each call to the COM object. Each member's DispId identifies it
 * for late-bound calls, and its declaration order fixes its slot for early-bound calls. Strings
 * marshal as BSTR and object values as VARIANT. A failing HRESULT from any member surfaces in .NET
 * as an exception.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

// Änderungen an dieser Datei können falsches Verhalten verursachen und gehen verloren, falls
// der Code neu generiert wird.

namespace BpNT
{
	/// <summary>
	/// Five 16-bit fields with Pack=2 give a fixed 10-byte layout with no padding. The flags are
	/// shorts rather than bools so the struct stays blittable, and reordering or retyping a field
	/// shifts the native layout.
	/// </summary>
	[Guid("94C04C8A-9474-47C4-8176-0C462A8DF3FF")]
	[StructLayout(LayoutKind.Sequential, Pack=2)]
	public struct IndexFlags
	{
		public short ixUnique;
		public short ixPrimary;
		public short ixVgb;
		public short ixAbsteigend;
		public short ixCaseSensitive;
	}

	/// <summary>
	/// Each MsgButton field has the enum's default int size, so with Pack=4 the struct is 16 bytes
	/// and Btn1 through Btn4 sit at offsets 0, 4, 8 and 12.
	/// </summary>
	[Guid("B2541391-C836-4A97-9374-C5E019383278")]
	[StructLayout(LayoutKind.Sequential, Pack=4)]
	public struct MsgButtons
	{
		public MsgButton Btn1;
		public MsgButton Btn2;
		public MsgButton Btn3;
		public MsgButton Btn4;
	}

	/// <summary>
	/// enum IBpImageType
	/// </summary>
	[Guid("E9B55435-59A1-11D5-B08B-00C026283F7F")]
	public enum ImageType
	{
		/// <summary>
		/// These numbers are what the server sends and receives, so they must not be renumbered.
		/// The two negative members lie outside the 0 to 5 range used by the others.
		/// </summary>
		itUnknown = -2,
		itEmpty = -1,
		itLink = 0,
		itBitmap = 1,
		itMetafile = 2,
		itIcon = 3,
		itJPEG = 4,
		itPNG = 5,
	}

	/// <summary>
	/// enum IBpLieferMengeSchluessel
	/// </summary>
	[Guid("C8BEEB49-856B-45C5-BBCD-35327060BCB8")]
	public enum LieferMengeSchluessel
	{
		/// <summary>
		/// The value is passed as the last argument of Wandeln and WandelnEx and travels as its int
		/// value 0 to 3.
		/// </summary>
		lmsNBeachten = 0,
		lmsBeachtenNAendern = 1,
		lmsBeachtenBerechnen = 2,
		lmsBeachtenBeiNullBerechnen = 3,
	}

	/// <summary>
	/// enum IBpLieferbarStatus
	/// </summary>
	[Guid("2E96F1F8-3C83-4B27-857D-1D07BC275011")]
	public enum LieferbarStatus
	{
		liUndef = 0,
		liRot = 1,
		liGelb = 2,
		liGruen = 3,
	}

	/// <summary>
	/// enum IBpMsgButton
	/// </summary>
	[Guid("2CEDB2AF-2CA5-4BD9-9E8B-2DBE4FA9F3CA")]
	public enum MsgButton
	{
		mbYes = 0,
		mbNo = 1,
		mbOK = 2,
		mbCancel = 3,
		mbAbort = 4,
		mbRetry = 5,
		mbIgnore = 6,
		mbAll = 7,
		mbNoToAll = 8,
		mbYesToAll = 9,
		/// <summary>
		/// Written as -1, this is the same 32-bit pattern the trailing hex comment shows, and it is
		/// the only negative member of this enum.
		/// </summary>
		mbNone = -1, // 0xFFFFFFFF
	}

	/// <summary>
	/// enum IBpMsgResult
	/// </summary>
	[Guid("267F99ED-D588-473F-86BC-838B3CDA4ADA")]
	public enum MsgResult
	{
		/// <summary>
		/// These numbers do not match MsgButton for the same word, so turning a button into a
		/// result needs a mapping, not a cast. For example mbOK is 2 but mrOk is 1, and mbYes is 0
		/// but mrYes is 6.
		/// </summary>
		mrNone = 0,
		mrOk = 1,
		mrCancel = 2,
		mrAbort = 3,
		mrRetry = 4,
		mrIgnore = 5,
		mrYes = 6,
		mrNo = 7,
		mrAll = 8,
		mrNoToAll = 9,
		mrYesToAll = 10,
	}

	/// <summary>
	/// enum IBpMsgTyp
	/// </summary>
	[Guid("8A7B6365-B211-11D2-B96D-004005232B30")]
	public enum MsgTyp
	{
		mtWarning = 0,
		mtError = 1,
		mtInfo = 2,
		mtQuestion = 3,
		mtBlank = 4,
	}

	/// <summary>
	/// enum IBpPrintKind
	/// </summary>
	[Guid("F653DAFE-A3B9-4DE4-B783-B51B5C9A62CA")]
	public enum PrintKind
	{
		pkEineSeite = 0,
		pkErsteFolgeSeiten = 1,
		pkBeliebigeSeiten = 2,
	}

	/// <summary>
	/// enum IBpPropPropertys
	/// </summary>
	[Guid("6297315D-9337-404A-A66D-F122C3FD1E61")]
	public enum PropPropertys
	{
		propArbeitsdatum = 0,
		propWirtschaftsjahr = 1,
		propPeriode = 2,
	}

	/// <summary>
	/// enum IBpRichTextInputFormat
	/// </summary>
	[Guid("A7193F76-567C-11D5-B088-00C026283F7F")]
	public enum RichTextInputFormat
	{
		rtifText = 0,
		rtifRTF = 1,
		rtifUnicode = 2,
	}

	/// <summary>
	/// enum IBpRichTextOutputFormat
	/// </summary>
	[Guid("A7193F77-567C-11D5-B088-00C026283F7F")]
	public enum RichTextOutputFormat
	{
		rtofText = 0,
		rtofRTF = 1,
		rtofRTFNoObjs = 2,
		rtofTextized = 3,
		rtofUnicode = 4,
	}

	/// <summary>
	/// enum IBpSpecialObjects
	/// </summary>
	[Guid("40BEE30A-1D08-4C8C-B221-555D5624A814")]
	public enum SpecialObjects
	{
		/// <summary>
		/// The values run 0 to 20 without gaps, so an int in that range casts to a named member.
		/// </summary>
		soLager = 0,
		soVorgang = 1,
		soDokumente = 2,
		soKontenAnalyse = 3,
		soAppObject = 4,
		soWandeln = 5,
		soDoublette = 6,
		soEvents = 7,
		soNachricht = 8,
		soVariablen = 9,
		soDrucken = 10,
		soBanking = 11,
		soBuchungen = 12,
		soEBilanz = 13,
		soOffenePosten = 14,
		soZahlungsverkehr = 15,
		soAusgabeVerzeichnis = 16,
		soTableDefinition = 17,
		soAdrSpezPr = 18,
		soModificationMonitor = 19,
		soProjekte = 20,
	}

	/// <summary>
	/// enum IBpVgbLager
	/// </summary>
	[Guid("B2F72F48-41A0-4C5D-AC23-5B30B3E7345A")]
	public enum VgbLager
	{
		/// <summary>
		/// The values start at 101 and skip 103 to 105. Casting an int such as 103 still succeeds
		/// but yields an unnamed enum value, because C# does not check enum casts.
		/// </summary>
		Einkauf = 101,
		Verkauf = 102,
		FertigungEingang = 106,
		FertigungAusgang = 107,
	}

	/// <summary>
	/// enum DBLockConstants
	/// </summary>
	[Guid("C1E7C104-A65C-4663-BFCC-806D51567779")]
	public enum dbLockType
	{
		dbLockNone = 0,
		dbLockWrite = 1,
		dbLockRead = 2,
	}

	/// <summary>
	/// enum naNachrichtConstants
	/// </summary>
	[Guid("5357CAC6-C700-4CA3-815A-7CDEDECF20E0")]
	public enum naNachrichtArt
	{
		naNormal = 0,
		naLow = 1,
		naHigh = 2,
	}

	/// <summary>
	/// Schnittstelle Wandeln Object
	/// UUID: {5B6E896E-525A-4F26-9243-E54FF8F125F8}
	/// </summary>
	[ComImport, Guid("5B6E896E-525A-4F26-9243-E54FF8F125F8")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IAutoWandeln : IAutoBase
	{
		/// <summary>
		/// Application and Parent use DispIds 1000 and 1001 here and in every interface below that
		/// declares them.
		/// </summary>
		[DispId(1000)]
		IAutoApplication Application {[DispId(1000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get;}

		[DispId(1001)]
		IAutoBase Parent {[DispId(1001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get;}

		/// <summary>
		/// All arguments are input-only. A DateTime goes across as an OLE DATE and each bool as
		/// VARIANT_BOOL, the defaults for COM interface parameters. Null strings are passed as null
		/// BSTRs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1)]
		bool Wandeln([In, MarshalAs(UnmanagedType.BStr)] string VorgangNr, [In] int TargetVorgangArt, [In] bool LieferDatKz, [In] DateTime LieferDatum, [In] bool AzPaketeKz, [In] int AzPakete, [In, MarshalAs(UnmanagedType.BStr)] string VorgangNrNeu, [In] BpNT.LieferMengeSchluessel LieferMgeSch);

		[DispId(2)]
		string LastError {[DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get;}

	}

	/// <summary>
	/// Schnittstelle Wandeln2 Object
	/// UUID: {515B8AAB-85DF-4DF9-BF8E-F387B96E8869}
	/// </summary>
	[Guid("515B8AAB-85DF-4DF9-BF8E-F387B96E8869")]
	[ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IAutoWandeln2 : IAutoWandeln
	{
		/// <summary>
		/// A ComImport interface's vtable holds only the members it declares, so this inherited
		/// method is repeated with 'new' to give it a slot here. It keeps DispId 1, so late-bound
		/// calls still reach the same server method.
		/// </summary>
		[DispId(1)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		new bool Wandeln([In, MarshalAs(UnmanagedType.BStr)] string VorgangNr, [In] int TargetVorgangArt, [In] bool LieferDatKz, [In] DateTime LieferDatum, [In] bool AzPaketeKz, [In] int AzPakete, [In, MarshalAs(UnmanagedType.BStr)] string VorgangNrNeu, [In] LieferMengeSchluessel LieferMgeSch);

		/// <summary>
		/// Takes the same eight arguments as Wandeln under DispId 3, but returns a BSTR instead of
		/// a bool.
		/// </summary>
		[DispId(3)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WandelnEx([In, MarshalAs(UnmanagedType.BStr)] string VorgangNr, [In] int TargetVorgangArt, [In] bool LieferDatKz, [In] DateTime LieferDatum, [In] bool AzPaketeKz, [In] int AzPakete, [In, MarshalAs(UnmanagedType.BStr)] string VorgangNrNeu, [In] LieferMengeSchluessel LieferMgeSch);

	}

	/// <summary>
	/// Schnittstelle Programming Error Object
	/// UUID: {A8699D65-F11B-4C0D-976D-887BEEBA85AA}
	/// </summary>
	[ComImport, Guid("A8699D65-F11B-4C0D-976D-887BEEBA85AA")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	public interface IBpException : IAutoBase
	{
		/// <summary>
		/// Declared with 'new' under DispId 204, so late-bound callers reach the server by that id
		/// whatever an inherited member uses.
		/// </summary>
		[DispId(204)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		new void Reset();
	}

	/// <summary>
	/// Schnittstelle TableCollection Object
	/// UUID: {13DE8FC2-B37C-4A5D-8314-5AD1565D76B3}
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("13DE8FC2-B37C-4A5D-8314-5AD1565D76B3")]
	public interface ITableCollection : IAutoBase
	{
		/// <summary>
		/// The FHidden flag on this interface hides it from type-library browsers but does not
		/// change how calls work.
		/// </summary>
		[DispId(1000)]
		IAutoApplication Application {[DispId(1000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get;}

		[DispId(1001)]
		IAutoBase Parent {[DispId(1001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get;}

		/// <summary>
		/// This getter is also flagged hidden, and its DispId is 2 here while IZusatzVars uses
		/// DispId 1 for its Count.
		/// </summary>
		[DispId(2)]
		int Count {[TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get;}

		/// <summary>
		/// The key is marshalled as a VARIANT, so a caller may pass any automation-compatible
		/// value. FDefaultCollelem marks this getter as the default collection member, and
		/// IndexerName makes the indexer appear as DataSet instead of Item.
		/// </summary>
		[DispId(3)]
		[IndexerName("DataSet")]
		object this[[MarshalAs(UnmanagedType.Struct), In] object DataSet] {[DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FDefaultCollelem)] [return: MarshalAs(UnmanagedType.Struct)] get;}

		/// <summary>
		/// A BSTR returned by the server becomes a .NET string.
		/// </summary>
		[DispId(4)]
		string DataSetList {[DispId(4), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)] get;}

	}

	/// <summary>
	/// Schnittstelle ZusatzVarsNT Object
	/// UUID: {5DC59D89-D21A-42D4-8B39-163DC79A490D}
	/// </summary>
	[Guid("5DC59D89-D21A-42D4-8B39-163DC79A490D")]
	[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
	[ComImport]
	public interface IZusatzVars : IAutoBase
	{
		[DispId(1000)]
		IAutoApplication Application {
			[DispId(1000)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}

		[DispId(1001)]
		IAutoBase Parent {
			[DispId(1001)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// The item name is sent as a BSTR and the value as a VARIANT in both directions. The
		/// getter and setter share DispId 2, the usual COM pattern for a property get and put.
		/// </summary>
		[DispId(2)]
		[IndexerName("Items")]
		object this[[MarshalAs(UnmanagedType.BStr), In] string Item]
		{
			[DispId(2)]
			[return: MarshalAs(UnmanagedType.Struct)]
			[TypeLibFunc(TypeLibFuncFlags.FHidden)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(2)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[TypeLibFunc(TypeLibFuncFlags.FHidden)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			set;
		}

		/// <summary>
		/// Edit (DispId 3) and Post (DispId 4) take no arguments and return nothing, so a failing
		/// call shows up only as an exception.
		/// </summary>
		[DispId(3)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		void Edit();

		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(4)]
		void Post();

		/// <summary>
		/// Count has DispId 1 here, unlike the DispId 2 used for the Count of ITableCollection.
		/// </summary>
		[DispId(1)]
		int Count {
			[DispId(1)]
			[TypeLibFunc(TypeLibFuncFlags.FHidden)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}

	}
}
