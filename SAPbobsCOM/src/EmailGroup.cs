/*
 * Wraps an email group object that exposes only XML conversion, to and from files and strings,
 * plus its schema. Each extern method is forwarded to COM by its DispId.
 */
namespace SAPbobsCOM
{
    using System;
    using System.ComponentModel;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    [CoClass(typeof(EmailGroupClass))]
    [Guid("CFBC5059-F1A8-422F-B9D3-5A66395D0C2D")]
    [EditorBrowsable(EditorBrowsableState.Never)]
    public interface EmailGroup : IEmailGroup
    {
    }
    
    /// <summary>
    /// Attribute order has no effect. Because of ComImport and the lack of managed bodies, every
    /// call is handled by the COM object.
    /// </summary>
    [Guid("F43EDB7A-0B40-4366-AC55-D53C6353C971")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    public class EmailGroupClass : IEmailGroup, EmailGroup
    {
        
        #region Methods
        
        /// <summary>
        /// Strings cross as BSTRs; a null file name arrives as a null BSTR, and the COM object
        /// decides whether to accept it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string ToXMLString();
        
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern string GetXMLSchema();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void FromXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern void FromXMLString([MarshalAs(UnmanagedType.BStr)] [In()] string bstrXML);
        #endregion
    }
}
