/*
 * Wraps the COM object behind one InternalReconciliationOpenTransRow, the item type returned by
 * Item and Add on InternalReconciliationOpenTransRowsClass. Its methods move the row's state to
 * and from XML.
 */
namespace SAPbobsCOM {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    /// <summary>
    /// ClassInterfaceType.None keeps the runtime from generating a class interface, so the members
    /// are reached through IInternalReconciliationOpenTransRow and its dispatch IDs.
    /// </summary>
    [ComImport()]
    [Guid("7DF54C7B-278D-4FEA-BD6F-10ADE8E7DECB")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class InternalReconciliationOpenTransRowClass : IInternalReconciliationOpenTransRow, InternalReconciliationOpenTransRow {
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();
        
        /// <summary>
        /// Returns the schema as a string marshaled from a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
