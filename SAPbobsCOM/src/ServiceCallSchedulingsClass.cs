/*
 * Forwards calls on a COM line collection of scheduling entries to the COM object registered under
 * this Guid; the runtime supplies each method body.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using SAPbobsCOM;

    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("151CF541-B6FB-4A48-999D-D2E7141DF5A0"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ServiceCallSchedulingsClass : IServiceCallSchedulings, ServiceCallSchedulings
    {
        /// <summary>
        /// Takes no arguments and returns nothing, so its whole effect is on the COM object's own
        /// line state.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        public virtual extern void Add();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        public virtual extern void SetCurrentLine([In] int LineNum);
    }
}
