/*
 * Exposes a COM class to managed code. ComImport plus the Guid make `new` activate the registered
 * COM class with that class ID, and each extern InternalCall member calls into that object instead
 * of running managed code. ClassInterfaceType.None means no class interface is generated, so
 * callers go through IAutoBetragGrp or AutoBetragGrp.
 */
namespace BpNT
{
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.Guid("7775F623-6A87-11D3-AE86-004005232B30")]
    public class AutoBetragGrpClass : IAutoBetragGrp, AutoBetragGrp
    {
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1)]
        public virtual extern void Clear();
        
        /// <summary>
        /// get_Netto and set_Netto share DispId 6 and carry SpecialName, so COM sees them as the
        /// read and write halves of one indexed property keyed by UmsStNr.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(6)]
        public virtual extern double get_Netto(
                    [System.Runtime.InteropServices.In()] int UmsStNr);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(6)]
        public virtual extern void set_Netto(
                    [System.Runtime.InteropServices.In()] int UmsStNr, 
                    [System.Runtime.InteropServices.In()] double Value);
        
        /// <summary>
        /// DispId 7 has no setter in this class, so here this indexed value can only be read.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(7)]
        public virtual extern double get_Steuer(
                    [System.Runtime.InteropServices.In()] int UmsStNr);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(12)]
        public virtual extern void Save();
        
        /// <summary>
        /// BG is marshaled as a COM interface pointer, so the object passed must expose
        /// AutoBetragGrp through COM. [In] marks both arguments as passed in only.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(3)]
        public virtual extern void Add(
                    [System.Runtime.InteropServices.In()] double Faktor, 
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] AutoBetragGrp BG);
        
        /// <summary>
        /// As with every member here, an error HRESULT from the COM object surfaces in managed code
        /// as an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(13)]
        public virtual extern void RDGesBetrag(
                    [System.Runtime.InteropServices.In()] int aNKS);
    }
}
