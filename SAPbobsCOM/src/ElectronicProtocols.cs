/*
 * Wraps an electronic protocols object with three calls: Add, Delete and SetCurrentLine. None of
 * them returns a value, and the only argument any of them takes is a line number. Their effect
 * therefore lives entirely in the COM object's state. The class forwards each call to COM through
 * the DispIds fixed by IElectronicProtocols.
 */
namespace SAPbobsCOM
{
    using System;
    using System.ComponentModel;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    [CoClass(typeof(ElectronicProtocolsClass))]
    [EditorBrowsable(EditorBrowsableState.Never)]
    [Guid("F13597CD-39AC-4359-B629-6EF8E9EF122E")]
    public interface ElectronicProtocols : IElectronicProtocols
    {
    }
    
    [Guid("A59663A5-D2C1-43D2-B14B-81B39D9C7732")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ElectronicProtocolsClass : IElectronicProtocols, ElectronicProtocols
    {
        
        #region Methods
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void Add();
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Delete();
        
        /// <summary>
        /// LineNum crosses to COM as a 32-bit integer. An out-of-range value is rejected, if at
        /// all, by the COM object, and the rejection surfaces as an exception.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetCurrentLine(int LineNum);
        #endregion
    }
    
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("455A0D26-E254-441C-BF0C-9803F807BCED")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IElectronicProtocols
    {
        
        #region Methods
        
        [DispId(1)]
        void Add();
        
        [DispId(2)]
        void Delete();
        
        [DispId(4)]
        void SetCurrentLine(int LineNum);
        #endregion
    }
}
