/*
 * Wraps a creatable COM line collection that can add a line and select a current line by number,
 * forwarding both calls over COM interop.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;

    [Guid("20C0F904-66E3-4784-965E-65FC991D8FE8"), ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class DeductionTaxHierarchies_LinesClass : IDeductionTaxHierarchies_Lines, DeductionTaxHierarchies_Lines
    {
        // Methods
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Add();
        /// <summary>
        /// LineNum is passed by value as an int; which numbers are valid is decided by the COM
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        public virtual extern void SetCurrentLine(int LineNum);
    }
}
