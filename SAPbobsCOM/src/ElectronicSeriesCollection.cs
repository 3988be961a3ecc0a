/*
 * Wraps a collection of ElectronicSeries objects. Entries are read with Item by a VARIANT index,
 * and Add appends a new entry. C# foreach works because the class implements IEnumerable over the
 * COM enumerator. The whole collection can be written out as XML, but the class declares no From
 * methods to load it back.
 */
namespace SAPbobsCOM
{
    using System;
    using System.ComponentModel;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Collections;
    
    [CoClass(typeof(ElectronicSeriesCollectionClass))]
    [EditorBrowsable(EditorBrowsableState.Never)]
    [Guid("65D3A0AD-E843-4CE4-81C2-23AB7F5DBEDC")]
    [DefaultMember("Item")]
    public interface ElectronicSeriesCollection : IElectronicSeriesCollection
    {
    }
    
    [Guid("0561126D-01CD-453B-A5FB-6AC3C11E05D5")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [DefaultMember("Item")]
    public class ElectronicSeriesCollectionClass : IElectronicSeriesCollection, ElectronicSeriesCollection, System.Collections.IEnumerable
    {
        
        #region Methods
        
        /// <summary>
        /// DispId -4 is the COM new-enumerator id, and the custom marshaler adapts the returned
        /// IEnumVARIANT to an IEnumerator.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// Default member at DispId 0. Whatever index is passed is wrapped in a VARIANT, and an
        /// index the COM object rejects comes back as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0)]
        public virtual extern ElectronicSeries Item([MarshalAs(UnmanagedType.Struct)] [In()] object vtIndex);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ElectronicSeries Add();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string GetXMLSchema();
        #endregion
    }
}
