/*
 * Wraps a COM approval-template object whose state moves only through XML. It can be written to a
 * file or string, have its schema read, and be loaded back from a file or string. An enum of
 * condition types is defined alongside it.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Has no managed code. The runtime creates the COM object with this GUID and forwards each
    /// extern call to it.
    /// </summary>
    [ComImport, Guid("E0718E09-A6F5-4221-84C5-EB8A28F4F741"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class ApprovalTemplateClass : IApprovalTemplate, ApprovalTemplate
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// FromXMLFile and FromXMLString load state into this object. GetXMLSchema returns the
        /// schema string, which callers can read for the expected XML shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// The members are listed out of numeric order. COM sees only the integer values, so each value
    /// must stay as written.
    /// </summary>
    [Guid("0E11C69A-9A97-4E3B-A1E8-EF56E0FA1D60")]
    public enum ApprovalTemplateConditionTypeEnum
    {
        atctDeviationFromBudget = 5,
        atctDeviationFromCreditLine = 1,
        atctDeviationFromObligo = 2,
        atctDiscountPercent = 4,
        atctGrossProfitPercent = 3,
        atctItemCode = 7,
        atctQuantity = 10,
        atctCountedQuantity = 9,
        atctTotalDocument = 6,
        atctTotalLine = 8,
        /// <summary>
        /// Zero is also the default of an unset enum variable, so a field never assigned reads as
        /// atctUndefined.
        /// </summary>
        atctUndefined = 0,
        atctVariance = 11,
        atctVariancePercent = 12
    }
}
