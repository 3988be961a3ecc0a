/*
 * Declares a COM collection of ReportTypeParams objects that can be enumerated with foreach,
 * indexed through Item and extended with Add. ReportTypesParams carries the enumeration and
 * indexing members, IReportTypesParams carries Add and the XML output methods, and
 * ReportTypesParamsClass implements both along with System.Collections.IEnumerable, all as
 * COM-imported externs. ReportTypesService.GetReportTypeList returns this collection typed as
 * ReportTypesParams. Each element it yields is typed ReportTypeParams, the type GetReportType
 * accepts. Unlike the single-object wrappers, the collection declares no FromXMLFile or
 * FromXMLString, so its own XML support covers output and schema only.
 */
namespace SAPbobsCOM
{
    public interface ReportTypesParams
    {
        /// <summary>
        /// DispId -4 is the COM identifier for a new enumerator. The custom marshaler wraps the
        /// server's IEnumVARIANT as a .NET IEnumerator, so each MoveNext and Current call drives
        /// the COM enumerator underneath.
        /// </summary>
        [System.Runtime.InteropServices.ComVisible(false), System.Runtime.InteropServices.DispId(-4), System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable | System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// DispId 0 is the COM default-value member, which is why the class also carries
        /// DefaultMember("Item"). vtIndex is marshaled as a VARIANT, so any boxed value can be
        /// passed. The server decides which index kinds it accepts and what happens when an index
        /// does not match an element.
        /// </summary>
        [System.Runtime.InteropServices.ComVisible(false), System.Runtime.InteropServices.DispId(0), System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable | System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ReportTypeParams Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex
        );
    }

    public interface IReportTypesParams
    {
        /// <summary>
        /// Add takes no arguments and returns a ReportTypeParams. Because that interface is empty,
        /// any change to the returned object goes through a cast to IReportTypeParams.
        /// </summary>
        [System.Runtime.InteropServices.ComVisible(false), System.Runtime.InteropServices.DispId(2)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ReportTypeParams Add(
        );

        /// <summary>
        /// The file name crosses as an input-only BSTR. Like every member here, the call has no
        /// managed body, and server failures arrive as exceptions.
        /// </summary>
        [System.Runtime.InteropServices.ComVisible(false), System.Runtime.InteropServices.DispId(3)]
        void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName
        );

        [System.Runtime.InteropServices.ComVisible(false), System.Runtime.InteropServices.DispId(4)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ToXMLString(
        );

        [System.Runtime.InteropServices.ComVisible(false), System.Runtime.InteropServices.DispId(5)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetXMLSchema(
        );
    }

    /// <summary>
    /// Implementing IEnumerable lets foreach run over an instance, and the single GetEnumerator
    /// below serves both IEnumerable and ReportTypesParams. DefaultMember("Item") lets languages
    /// that honour default members index the object directly.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate), System.Runtime.InteropServices.Guid("0AE67F4C-4636-4B39-AB14-B5C669FB2DF0"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Reflection.DefaultMember("Item")]
    public class ReportTypesParamsClass : IReportTypesParams, ReportTypesParams, System.Collections.IEnumerable
    {
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted), System.Runtime.InteropServices.DispId(-4)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// The class repeats DispId 0 and the VARIANT marshaling of the interface's Item, so
        /// early-bound and late-bound indexing reach the same server member.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(0)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ReportTypeParams Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(2)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ReportTypeParams Add();

        /// <summary>
        /// ToXMLFile, ToXMLString and GetXMLSchema use DispIds 3 to 5, not 1 to 3 as in the
        /// single-object wrappers, because Add holds 2 here. Keep these in step with the server.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(3)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(4)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ToXMLString();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(5)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
    
}
