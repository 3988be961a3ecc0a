/*
 * Declares the managed view of a COM service for transaction codes. A caller creates or loads a
 * data object through the three GetDataInterface calls, passes a TransactionCode to Add or Update,
 * and uses the TransactionCodeParams that Add returns, or one from the collection that GetList
 * returns, with Get and Delete. Arguments and results cross as COM interface pointers, and data
 * interfaces come back as IDispatch.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;
    
    
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Runtime.InteropServices.TypeLibTypeFlags)((System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable))))]
    [System.Runtime.InteropServices.GuidAttribute("FE19123D-05AC-4D3F-8E3D-4A3155ECF43D")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface ITransactionCodesService
    {
        /// <summary>
        /// The result is typed as object because it is marshaled as IDispatch; the caller casts it
        /// to the interface that matches the enum value, and an unsupported cast throws
        /// InvalidCastException.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.IDispatch)]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        object GetDataInterface([System.Runtime.InteropServices.In()] TransactionCodesServiceDataInterfaces enumMSDI);
        
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.IDispatch)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        object GetDataInterfaceFromXMLFile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.IDispatch)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        object GetDataInterfaceFromXMLString([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        
        /// <summary>
        /// DispIds 10 to 14 are fixed by the type library; late-bound callers rely on them, so they
        /// must not be renumbered to close the gap after 3.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        TransactionCodeParams Add([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)] TransactionCode pITransactionCode);
        
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        void Update([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)] TransactionCode pITransactionCode);
        
        /// <summary>
        /// Like Get, Delete needs only the params object, while Update takes the full
        /// TransactionCode.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        void Delete([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)] TransactionCodeParams pITransactionCodeParams);
        
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        TransactionCode Get([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)] TransactionCodeParams pITransactionCodeParams);
        
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        TransactionCodeParamsCollection GetList();
    }
}
