/*
 * Forwards calls on a COM line collection of solutions to the COM object registered under this
 * Guid. Add and Delete take no arguments, so they act on state the COM object keeps, and
 * SetCurrentLine chooses a line by number.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using SAPbobsCOM;

    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("71ECA915-CB27-41B1-9E9F-DF819F1C52D6"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ServiceCallSolutionsClass : IServiceCallSolutions, ServiceCallSolutions
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        public virtual extern void Add();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        public virtual extern void Delete();
        /// <summary>
        /// The line number is passed by value as a 32-bit int. Which numbers are valid is decided
        /// by the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        public virtual extern void SetCurrentLine([In] int LineNum);
    }
}
