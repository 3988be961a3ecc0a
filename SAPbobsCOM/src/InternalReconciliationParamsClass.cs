/*
 * Wraps the COM object behind InternalReconciliationParams. Its state is read and written as XML
 * through a file path or a string, and GetXMLSchema returns the schema text.
 */
namespace SAPbobsCOM {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    /// <summary>
    /// The Guid is the class ID and is shared with the InternalReconciliationParams interface
    /// declaration; FCanCreate marks the class as creatable by clients.
    /// </summary>
    [ComImport()]
    [Guid("65669C64-D298-4F5B-9162-0BC8674DB531")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class InternalReconciliationParamsClass : IInternalReconciliationParams, InternalReconciliationParams {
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
        /// FromXMLFile reads from a path, while FromXMLString parses XML passed in memory.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
