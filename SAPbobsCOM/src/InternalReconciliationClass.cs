/*
 * Wraps the COM object behind InternalReconciliation and lets it round-trip through XML. ToXMLFile
 * and ToXMLString write its state, and GetXMLSchema returns the schema as a string.
 */
namespace SAPbobsCOM {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    /// <summary>
    /// FCanCreate lets the class be instantiated directly, and the Guid doubles as the class ID the
    /// runtime uses to create the unmanaged object.
    /// </summary>
    [ComImport()]
    [Guid("A1A0433D-6834-472F-B512-E600C655968C")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class InternalReconciliationClass : IInternalReconciliation, InternalReconciliation {
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string ToXMLString();
        
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual string GetXMLSchema();
        
        /// <summary>
        /// FromXMLFile and FromXMLString load state from a file path or from XML text respectively.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
