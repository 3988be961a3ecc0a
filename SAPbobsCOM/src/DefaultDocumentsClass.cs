/*
 * Wraps a creatable COM line collection of default documents that can add a line and select the
 * current one by number.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;

    [TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("84920F8B-AB22-4ECF-997E-DDEDEDA235B3"), ClassInterface(ClassInterfaceType.None), ComImport]
    public class DefaultDocumentsClass : IDefaultDocuments, DefaultDocuments
    {
        // Methods
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Add();
        /// <summary>
        /// Add returns nothing, so the caller gets no handle to the new line from that call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        public virtual extern void SetCurrentLine(int LineNum);
    }
}
