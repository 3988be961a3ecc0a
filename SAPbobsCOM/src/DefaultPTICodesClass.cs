/*
 * Wraps a creatable COM line collection of default codes that can add a line and select the
 * current one by an int line number.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;

    [Guid("4BA03EE0-16DE-4168-BFF3-5CE74028E12E"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), ComImport]
    public class DefaultPTICodesClass : IDefaultPTICodes, DefaultPTICodes
    {
        // Methods
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void Add();
        /// <summary>
        /// LineNum is passed by value as an int; the COM object decides which line numbers exist.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetCurrentLine(int LineNum);
    }
}
