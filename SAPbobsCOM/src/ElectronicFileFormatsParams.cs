/*
 * Wraps a list of ElectronicFileFormatParams objects, as returned by
 * ElectronicFileFormatsService.GetElectronicFileFormatList. Callers read entries with Item, append
 * a new entry with Add, and iterate with foreach through GetEnumerator. The whole list can be
 * serialised to XML. Unlike the single-object wrappers, it declares no From methods, so it cannot
 * be loaded from XML through this interface.
 */
namespace SAPbobsCOM
{
    using System;
    using System.ComponentModel;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Collections;
    
    [CoClass(typeof(ElectronicFileFormatsParamsClass))]
    [Guid("95F73ACE-B76F-4783-82D5-A55DEEC397A5")]
    [DefaultMember("Item")]
    [EditorBrowsable(EditorBrowsableState.Never)]
    public interface ElectronicFileFormatsParams : IElectronicFileFormatsParams
    {
    }
    
    /// <summary>
    /// Also implements IEnumerable, which lets a C# foreach run over the COM collection;
    /// DefaultMember marks Item as the default member for late-bound callers.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    [Guid("12E82740-BADE-4630-8BDB-2C3073D27F45")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [DefaultMember("Item")]
    public class ElectronicFileFormatsParamsClass : IElectronicFileFormatsParams, ElectronicFileFormatsParams, System.Collections.IEnumerable
    {
        
        #region Methods
        
        /// <summary>
        /// DispId -4 is the standard COM id for the new-enumerator member. The custom marshaler
        /// wraps the IEnumVARIANT it returns as an IEnumerator, and FRestricted hides the method
        /// from type-library browsers.
        /// </summary>
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// DispId 0 makes Item the default value member. The index is wrapped in a VARIANT, so the
        /// COM object decides which index types and ranges it accepts, and a rejected index
        /// surfaces as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0)]
        public virtual extern ElectronicFileFormatParams Item([MarshalAs(UnmanagedType.Struct)] [In()] object vtIndex);
        
        /// <summary>
        /// Takes no arguments and returns an ElectronicFileFormatParams, which the caller fills in
        /// place.
        /// </summary>
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern ElectronicFileFormatParams Add();
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        #endregion
    }
    
    /// <summary>
    /// Declares Item, Add and the XML calls but not GetEnumerator, so enumeration is available only
    /// through the class, which adds IEnumerable.
    /// </summary>
    [DefaultMember("Item")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("BC236A90-C35B-483A-8BD4-83766E877A8C")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IElectronicFileFormatsParams
    {
        
        #region Methods
        
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ElectronicFileFormatParams Item([MarshalAs(UnmanagedType.Struct)] [In()] object vtIndex);
        
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ElectronicFileFormatParams Add();
        
        [DispId(3)]
        void ToXMLFile([MarshalAs(UnmanagedType.BStr)] [In()] string bstrFileName);
        
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ToXMLString();
        
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetXMLSchema();
        #endregion
    }
}
