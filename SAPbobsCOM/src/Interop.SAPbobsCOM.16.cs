/*
 * Declares COM-imported wrapper classes and enums that let .NET code drive two services: one
 * computes payment amounts from a business-partner code and a set of invoice entries, and the
 * other adds, reads, updates, deletes and lists payment blocks. Every method is an extern
 * InternalCall, so the runtime forwards each call to the COM object whose class GUID is on the
 * type, marshaling strings as BSTRs and objects as interfaces or VARIANTs. Callers get data
 * objects from a service's GetDataInterface or its XML variants, or create them with new, and pass
 * them to the service methods, which return further data objects or collections. A failing HRESULT
 * from the server surfaces as a .NET exception, not as a return code.
 */
namespace SAPbobsCOM {
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System.CodeDom.Compiler;
    using System.Collections;
    using System.Reflection;
    using System.Collections.Generic;
    
    
    /// <summary>
    /// Creatable COM class: calling new asks COM to instantiate the coclass with this GUID, and
    /// ClassInterfaceType.None means the object exposes only the listed interfaces. Its five
    /// members write the object to a file or string, report its XML schema and load state back from
    /// a file or string. The other single-object data classes below repeat this shape. Objects of
    /// this type are the elements of PaymentAmountParamsCollection, which is what GetPaymentAmount
    /// returns.
    /// </summary>
    [Guid("18162F38-3807-470F-ABD9-596F357CEE4A")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    public class PaymentAmountParamsClass : PaymentAmountParams, IPaymentAmountParams {
        
        // Wrapper methods for PaymentAmountParams

        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        /// <summary>
        /// Returns the object's current state as XML text. It arrives as a BSTR and is converted to
        /// a managed string.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString() ;

        /// <summary>
        /// Returns schema text for this type's XML, so a document can be checked before it is
        /// passed to FromXMLFile or FromXMLString.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema() ;

        /// <summary>
        /// Loads state from the XML file at the given path into this existing object. The path is
        /// passed to the server as a BSTR, and any failure the server reports comes back as an
        /// exception.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        /// <summary>
        /// String counterpart of FromXMLFile: the XML text itself is passed as a BSTR rather than a
        /// path.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrXML) ;
    }
    
    /// <summary>
    /// Same creatable, XML-serializable shape as PaymentAmountParamsClass, under its own class
    /// GUID. AddPaymentBlock returns objects of this type, GetPaymentBlock and DeletePaymentBlock
    /// take them, and they are the elements of PaymentBlocksParams, so they act as the handle that
    /// links those calls.
    /// </summary>
    [Guid("07C983CC-2615-4105-A114-AB0094DBD192")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    public class PaymentBlockParamsClass : PaymentBlockParams, IPaymentBlockParams {
        
        // Wrapper methods for PaymentBlockParams

        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString() ;

        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema() ;

        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrXML) ;
    }
    
    /// <summary>
    /// Selector passed to PaymentBlocksService.GetDataInterface. Only the integer value crosses the
    /// COM boundary, so renumbering a member changes which data object the server hands back.
    /// </summary>
    [Guid("CD4ADBAE-0E84-452A-A1E6-7E67B2297B4F")]
    public enum PaymentBlocksServiceDataInterfaces {
        
        pbsPaymentBlock = 0,
        
        /// <summary>
        /// Member names follow the data types PaymentBlock, PaymentBlocksParams and
        /// PaymentBlockParams. GetDataInterface returns a plain object, so the caller casts it to
        /// the interface it needs.
        /// </summary>
        pbsPaymentBlocksParams = 1,

        pbsPaymentBlockParams = 2,
    }
    
    /// <summary>
    /// Selector for PaymentCalculationService.GetDataInterface. The explicit values 0 to 4 are
    /// passed to the server unchanged.
    /// </summary>
    [Guid("D49F06F3-D229-4F74-851F-A6A05A64B9A7")]
    public enum PaymentCalculationServiceDataInterfaces {
        
        /// <summary>
        /// These members are named after the argument types of GetPaymentAmount (PaymentBPCode,
        /// PaymentInvoiceEntries) and after its result and element types.
        /// </summary>
        pcsdiPaymentBPCode = 0,
        
        pcsdiPaymentInvoiceEntry = 1,
        
        pcsdiPaymentInvoiceEntries = 2,
        
        pcsdiPaymentAmountParams = 3,
        
        pcsdiPaymentAmountParamsCollection = 4,
    }
    
    /// <summary>
    /// Integers 0 and 1 are what the server sees. No method in this file takes this enum directly.
    /// </summary>
    [Guid("671AFF6C-3EE7-4453-BE53-CE1FA0D95233")]
    public enum PaymentInvoiceTypeEnum {
        
        itARInvoice = 0,
        
        itARDownPaymentInvoice = 1,
    }
    
    /// <summary>
    /// Values 0 through 4 are passed to COM as plain integers. pmtNotAssigned is 0, which is also
    /// the value an uninitialized field of this enum type holds in .NET.
    /// </summary>
    [Guid("B782D1A5-50D2-4A43-8058-6C9653103E75")]
    public enum PaymentMeansTypeEnum {
        
        pmtNotAssigned = 0,
        
        pmtChecks = 1,
        
        pmtBankTransfer = 2,
        
        pmtCash = 3,
        
        pmtCreditCard = 4,
    }
    
    /// <summary>
    /// Creatable COM collection. GetEnumerator has DispId -4, the standard new-enum id, and its
    /// custom marshaler wraps the server's IEnumVARIANT as an IEnumerator, so C# foreach works over
    /// the collection. DefaultMember("Item") together with DispId 0 makes Item the default member.
    /// Unlike the single-object classes, it has XML output and schema members but no FromXML
    /// methods.
    /// </summary>
    [Guid("6F63EAFD-BA86-4D0B-9D5A-BD4EBB8D1655")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("Item")]
    public class PaymentAmountParamsCollectionClass : PaymentAmountParamsCollection, IPaymentAmountParamsCollection, System.Collections.IEnumerable {
        
        // Wrapper methods for PaymentAmountParamsCollection

        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator() ;

        /// <summary>
        /// The index is marshaled as a VARIANT, so the server decides which index types and values
        /// it accepts. Any failure it reports surfaces as an exception.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.PaymentAmountParams Item(
                        [In(), MarshalAs(UnmanagedType.Struct)] 
                        object vtIndex) ;

        /// <summary>
        /// Takes no argument and returns the new element, so the caller sets values through the
        /// returned reference instead of building an element and inserting it.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.PaymentAmountParams Add() ;

        /// <summary>
        /// Writes the whole collection as XML to the given file path.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        /// <summary>
        /// Returns the whole collection as XML text.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString() ;

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema() ;
    }
    
    /// <summary>
    /// Collection with the same shape as PaymentAmountParamsCollectionClass, holding
    /// PaymentInvoiceEntry elements. It is the second argument of GetPaymentAmount, so an instance
    /// filled through Add is what that call consumes.
    /// </summary>
    [Guid("4C2EA55C-184E-4C46-AE16-F6435330F058")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("Item")]
    public class PaymentInvoiceEntriesClass : PaymentInvoiceEntries, IPaymentInvoiceEntries, System.Collections.IEnumerable {
        
        // Wrapper methods for PaymentInvoiceEntries

        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator() ;

        /// <summary>
        /// Returns the PaymentInvoiceEntry at the VARIANT index; the server interprets the index.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.PaymentInvoiceEntry Item(
                        [In(), MarshalAs(UnmanagedType.Struct)] 
                        object vtIndex) ;

        /// <summary>
        /// Appends a new PaymentInvoiceEntry on the server side and returns it for the caller to
        /// populate.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.PaymentInvoiceEntry Add() ;

        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString() ;

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema() ;
    }
    
    /// <summary>
    /// Single payment-block record: AddPaymentBlock and UpdatePaymentBlock take it, and
    /// GetPaymentBlock returns it. It has the same five XML members as the other data classes.
    /// </summary>
    [Guid("3D580E7A-74D7-48C1-854B-269EFC3B7F59")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    public class PaymentBlockClass : PaymentBlock, IPaymentBlock {
        
        // Wrapper methods for PaymentBlock

        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString() ;

        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema() ;

        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrXML) ;
    }
    
    /// <summary>
    /// Collection that GetPaymentBlockList returns. Each element is a PaymentBlockParams that can
    /// go straight to GetPaymentBlock or DeletePaymentBlock.
    /// </summary>
    [Guid("9CE26B68-F839-4799-A385-D31DDAB92BEB")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("Item")]
    public class PaymentBlocksParamsClass : PaymentBlocksParams, IPaymentBlocksParams, System.Collections.IEnumerable {
        
        // Wrapper methods for PaymentBlocksParams

        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern System.Collections.IEnumerator GetEnumerator() ;

        /// <summary>
        /// Returns the PaymentBlockParams at the VARIANT index.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.PaymentBlockParams Item(
                        [In(), MarshalAs(UnmanagedType.Struct)] 
                        object vtIndex) ;

        /// <summary>
        /// Appends and returns a new PaymentBlockParams element.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.PaymentBlockParams Add() ;

        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString() ;

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema() ;
    }
    
    /// <summary>
    /// First argument of GetPaymentAmount. Otherwise it has the same shape as the other
    /// XML-serializable data classes.
    /// </summary>
    [Guid("ED0B9BFB-DA8B-4B52-AD48-07A300995EB7")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    public class PaymentBPCodeClass : PaymentBPCode, IPaymentBPCode {
        
        // Wrapper methods for PaymentBPCode

        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString() ;

        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema() ;

        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrXML) ;
    }
    
    /// <summary>
    /// Creatable service wrapper. GetDataInterface and its two XML variants hand out data objects.
    /// GetPaymentAmount, at DispId 10, takes a PaymentBPCode and PaymentInvoiceEntries and returns
    /// a PaymentAmountParamsCollection.
    /// </summary>
    [Guid("E791230A-776D-455F-8DDD-28EB080BF424")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    public class PaymentCalculationServiceClass : PaymentCalculationService, IPaymentCalculationService {
        
        // Wrapper methods for PaymentCalculationService

        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In()] PaymentCalculationServiceDataInterfaces enumMSDI) ;

        /// <summary>
        /// Builds a data object from an XML file instead of an enum selector. The only input is the
        /// path, so the server must decide the object's kind from the document, and the caller
        /// casts the returned IDispatch to the matching interface.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        /// <summary>
        /// Same as GetDataInterfaceFromXMLFile, but the XML text is passed directly.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrXMLString) ;

        /// <summary>
        /// Both arguments are passed as COM interface pointers. The result is a collection whose
        /// PaymentAmountParams elements are read through Item or foreach.
        /// </summary>
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.PaymentAmountParamsCollection GetPaymentAmount(
                        [In(), MarshalAs(UnmanagedType.Interface)] 
                        SAPbobsCOM.PaymentBPCode pIPaymentBPCode, 
                        [In(), MarshalAs(UnmanagedType.Interface)] 
                        SAPbobsCOM.PaymentInvoiceEntries pIPaymentInvoiceEntries) ;
    }
    
    /// <summary>
    /// Service wrapper over payment blocks. AddPaymentBlock returns a params handle for the new
    /// block, GetPaymentBlock and DeletePaymentBlock take such a handle, UpdatePaymentBlock takes
    /// the full PaymentBlock, and GetPaymentBlockList returns a collection of handles.
    /// </summary>
    [Guid("4DBA16CD-1221-4A1F-90C3-E2472532E820")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    public class PaymentBlocksServiceClass : PaymentBlocksService, IPaymentBlocksService {
        
        // Wrapper methods for PaymentBlocksService

        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In()] PaymentBlocksServiceDataInterfaces enumMSDI) ;

        /// <summary>
        /// Builds a data object from an XML file; the caller casts the returned IDispatch.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        /// <summary>
        /// String variant of GetDataInterfaceFromXMLFile.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrXMLString) ;

        /// <summary>
        /// Returns a PaymentBlockParams rather than void. Keep that object, because GetPaymentBlock
        /// and DeletePaymentBlock need it to address the block later.
        /// </summary>
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.PaymentBlockParams AddPaymentBlock(
                        [In(), MarshalAs(UnmanagedType.Interface)] 
                        SAPbobsCOM.PaymentBlock pIPaymentBlock) ;

        /// <summary>
        /// Takes the whole PaymentBlock rather than a params handle, so the target block is
        /// identified by data carried inside the PaymentBlock, such as one obtained from
        /// GetPaymentBlock and then changed.
        /// </summary>
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void UpdatePaymentBlock(
                        [In(), MarshalAs(UnmanagedType.Interface)] 
                        SAPbobsCOM.PaymentBlock pIPaymentBlock) ;

        /// <summary>
        /// Removes the block addressed by the handle. The handle can come from AddPaymentBlock or
        /// from an element of GetPaymentBlockList.
        /// </summary>
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DeletePaymentBlock(
                        [In(), MarshalAs(UnmanagedType.Interface)] 
                        SAPbobsCOM.PaymentBlockParams pIPaymentBlockParams) ;

        /// <summary>
        /// Returns the PaymentBlock addressed by the handle, ready to change and pass to
        /// UpdatePaymentBlock.
        /// </summary>
        [DispId(13)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.PaymentBlock GetPaymentBlock(
                        [In(), MarshalAs(UnmanagedType.Interface)] 
                        SAPbobsCOM.PaymentBlockParams pIPaymentBlockParams) ;

        /// <summary>
        /// Takes no filter and returns handles as a PaymentBlocksParams collection, which can be
        /// enumerated with foreach.
        /// </summary>
        [DispId(14)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.PaymentBlocksParams GetPaymentBlockList() ;
    }
    
    /// <summary>
    /// Element type of PaymentInvoiceEntries, usually obtained from that collection's Add. It has
    /// the same five XML members as the other data classes.
    /// </summary>
    [Guid("8F8C8B80-9FD1-4590-8166-9819FED68053")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    public class PaymentInvoiceEntryClass : PaymentInvoiceEntry, IPaymentInvoiceEntry {
        
        // Wrapper methods for PaymentInvoiceEntry

        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        /// <summary>
        /// Returns this entry's state as XML text.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString() ;

        /// <summary>
        /// Returns the schema for this entry's XML.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema() ;

        /// <summary>
        /// Loads this entry's state from the XML file at the path.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrFileName) ;

        /// <summary>
        /// Loads this entry's state from XML text passed as a BSTR.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString(
                        [In(), MarshalAs(UnmanagedType.BStr)] 
                        string bstrXML) ;
    }
}
