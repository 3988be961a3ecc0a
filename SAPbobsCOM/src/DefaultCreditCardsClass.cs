/*
 * Wraps a creatable COM line collection of default credit cards that can add a line and select the
 * current one by number.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;

    [TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("BE8AA2E1-EFFD-4AD5-AC95-47CB1C20BA57"), ComImport, ClassInterface(ClassInterfaceType.None)]
    public class DefaultCreditCardsClass : IDefaultCreditCards, DefaultCreditCards
    {
        // Methods
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Add();
        /// <summary>
        /// LineNum is passed by value as an int; the COM object decides which line numbers exist.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        public virtual extern void SetCurrentLine(int LineNum);
    }
}
