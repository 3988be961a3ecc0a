/*
 * Declares managed wrapper classes and enums through which .NET code calls COM objects: every
 * class is marked ComImport with a fixed GUID, so creating one with new asks COM to create that
 * coclass, and the runtime forwards every extern InternalCall method to the matching COM member.
 * Data moves between the classes through their signatures. The service classes hand out data
 * objects from GetDataInterface and take filled data objects in their Add or Update calls. Where
 * an Add returns a Params object, that Params type is what the same service's Get and Delete
 * accept back. The DataInterfaces enums reach GetDataInterface as their integer values. Strings
 * cross the boundary as BSTRs, and a failing HRESULT from any call is raised as an exception
 * rather than returned.
 */
namespace SAPbobsCOM {
    
    
    /// <summary>
    ///The class exposes the following members:<br />Methods<br /><b><a href="SAPbobsCOM.BankStatementsParamsClass.GetEnumerator.html">GetEnumerator</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BankStatementsParamsClass.Item.html">Item</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BankStatementsParamsClass.Add.html">Add</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BankStatementsParamsClass.ToXMLFile.html">ToXMLFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BankStatementsParamsClass.ToXMLString.html">ToXMLString</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BankStatementsParamsClass.GetXMLSchema.html">GetXMLSchema</a></b>&nbsp;&nbsp;&nbsp; 
    ///<p />

    ///<h3>Remarks</h3><div class="remarks">
    ///The class <b>BankStatementsParams</b> is inheriting the following <a href="SAPbobsCOM.IBankStatementsParams.html">interface</a>:<br /><a href="SAPbobsCOM.IBankStatementsParams.html">IBankStatementsParams</a><br />
    ///<p />

    ///The class <b>BankStatementsParams</b> implements the following <a href="SAPbobsCOM.BankStatementsParams.html">interface</a>:<br /><a href="SAPbobsCOM.BankStatementsParams.html">BankStatementsParams</a><br />
    ///</div>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("02FD29A2-2B9E-4D9E-936C-5DE5A115C180")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Reflection.DefaultMemberAttribute("Item")]
    public class BankStatementsParamsClass : SAPbobsCOM.IBankStatementsParams, SAPbobsCOM.BankStatementsParams, System.Collections.IEnumerable {
        /// <summary>
        /// Dispatch id -4 is the standard COM id for a new-enumerator member, and the restricted
        /// flag hides it from late-bound browsing. The custom marshaler wraps the IEnumVARIANT that
        /// the COM object returns in a managed IEnumerator. That wrapper is what lets foreach walk
        /// this collection through the IEnumerable the class declares. Elements arrive typed as
        /// object and need a cast before their members can be used.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, Cus" +
            "tomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a" +
            "")]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern System.Collections.IEnumerator GetEnumerator() ;
        
        /// <summary>
        /// Dispatch id 0 is the COM default-value id, and together with DefaultMemberAttribute it
        /// makes Item the default member for late-bound callers. The index is marshaled as a
        /// VARIANT, so the boxed runtime type reaches the COM side as is: an int 0 travels as VT_I4
        /// 0, and a string travels as VT_BSTR. The COM object decides which index values it
        /// accepts; a failing HRESULT is thrown as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.BankStatementParams Item([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex) ;
        
        /// <summary>
        /// The result is marshaled as an interface pointer and comes back already typed as
        /// BankStatementParams, so no cast is needed, unlike the object results of the service
        /// GetDataInterface methods. The COM object decides what it does with its contents.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.BankStatementParams Add() ;
        
        /// <summary>
        /// The path is sent as a BSTR, and a null string becomes a null BSTR. The method returns
        /// nothing, so any problem the COM side reports through its HRESULT can only reach the
        /// caller as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// The marshaler copies the returned BSTR into a managed string and frees the unmanaged
        /// copy, so the string stays valid after this wrapper is released.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ToXMLString() ;
        
        /// <summary>
        /// Returns a BSTR converted to a managed string, the same way as ToXMLString. Late-bound
        /// callers invoke these members by dispatch id (here 5 after ToXMLString's 4), so the ids
        /// must stay as they are for such callers to keep working.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema() ;
    }
    
    
    /// <summary>
    ///The class exposes the following members:<br />Methods<br /><b><a href="SAPbobsCOM.BankStatementsServiceClass.GetDataInterface.html">GetDataInterface</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BankStatementsServiceClass.GetDataInterfaceFromXMLFile.html">GetDataInterfaceFromXMLFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BankStatementsServiceClass.GetDataInterfaceFromXMLString.html">GetDataInterfaceFromXMLString</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BankStatementsServiceClass.AddBankStatement.html">AddBankStatement</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BankStatementsServiceClass.UpdateBankStatement.html">UpdateBankStatement</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BankStatementsServiceClass.DeleteBankStatement.html">DeleteBankStatement</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BankStatementsServiceClass.GetBankStatement.html">GetBankStatement</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BankStatementsServiceClass.GetBankStatementList.html">GetBankStatementList</a></b>&nbsp;&nbsp;&nbsp; 
    ///<p />

    ///<h3>Remarks</h3><div class="remarks">
    ///The class <b>BankStatementsService</b> is inheriting the following <a href="SAPbobsCOM.IBankStatementsService.html">interface</a>:<br /><a href="SAPbobsCOM.IBankStatementsService.html">IBankStatementsService</a><br />
    ///<p />

    ///The class <b>BankStatementsService</b> implements the following <a href="SAPbobsCOM.BankStatementsService.html">interface</a>:<br /><a href="SAPbobsCOM.BankStatementsService.html">BankStatementsService</a><br />
    ///</div>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("8EBC49BF-EDA5-4B08-B93A-5B4A81045176")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class BankStatementsServiceClass : SAPbobsCOM.IBankStatementsService, SAPbobsCOM.BankStatementsService {
        /// <summary>
        /// The enum argument is passed by its integer value; for example,
        /// BankStatementsServiceDataInterfaces.bssBankStatementsFilter travels as 4. The result is
        /// marshaled as IDispatch and typed object, so the caller casts it to the needed interface.
        /// That cast performs a QueryInterface and throws InvalidCastException if the COM object
        /// lacks that interface. Once cast, such objects can be passed as the arguments of this
        /// class's other methods.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object GetDataInterface([System.Runtime.InteropServices.InAttribute()] SAPbobsCOM.BankStatementsServiceDataInterfaces enumMSDI) ;
        
        /// <summary>
        /// Works like GetDataInterface, but the COM object receives a file path as a BSTR instead
        /// of an enum selector. The object it returns is again typed object and needs a cast to
        /// BankStatement, BankStatementsFilter or another interface before use. A failing HRESULT
        /// surfaces as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object GetDataInterfaceFromXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// Takes the XML text itself as a BSTR rather than a path, so the caller needs no temporary
        /// file. The result needs the same cast as the GetDataInterface result, and a wrong cast
        /// fails at the cast, not inside this call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object GetDataInterfaceFromXMLString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXMLString) ;
        
        /// <summary>
        /// Takes a BankStatement as an interface pointer and returns a BankStatementParams. That
        /// return type is exactly the argument type of GetBankStatement and DeleteBankStatement, so
        /// the returned object can be passed straight into those calls. A managed object
        /// implementing BankStatement would be exposed to COM through a callable wrapper rather
        /// than handed over directly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SAPbobsCOM.BankStatementParams AddBankStatement([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] SAPbobsCOM.BankStatement pIBankStatement) ;
        
        /// <summary>
        /// Returns nothing, so success shows only as the absence of an exception; a failing HRESULT
        /// becomes a COMException. The argument type matches what GetBankStatement returns. A
        /// statement read with GetBankStatement, changed, and passed back here is the sequence the
        /// signatures support.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void UpdateBankStatement([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] SAPbobsCOM.BankStatement pIBankStatement) ;
        
        /// <summary>
        /// Accepts the same BankStatementParams type that AddBankStatement returns and that the
        /// Item method of the collection from GetBankStatementList yields. Either source can
        /// therefore drive a delete without building the parameter by hand.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void DeleteBankStatement([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] SAPbobsCOM.BankStatementParams pIBankStatementParams) ;
        
        /// <summary>
        /// Turns a BankStatementParams into a full BankStatement interface pointer. A typical
        /// trace: GetBankStatementList returns a BankStatementsParams collection, Item(0) yields a
        /// BankStatementParams, and passing that here returns the matching BankStatement, typed and
        /// ready without a cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SAPbobsCOM.BankStatement GetBankStatement([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] SAPbobsCOM.BankStatementParams pIBankStatementParams) ;
        
        /// <summary>
        /// The filter is usually obtained from GetDataInterface with bssBankStatementsFilter (value
        /// 4) and then cast. The result is the BankStatementsParams collection wrapped by
        /// BankStatementsParamsClass above, so it supports foreach through its enumerator and
        /// indexing through Item.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SAPbobsCOM.BankStatementsParams GetBankStatementList([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] SAPbobsCOM.BankStatementsFilter pIBankStatementsFilter) ;
    }
    
    
    /// <summary>
    ///BankStatementsServiceDataInterfaces</summary>
    [System.Runtime.InteropServices.GuidAttribute("78904279-1351-4190-A1E0-B927BC778FA4")]
    public enum BankStatementsServiceDataInterfaces {
        
        /// <summary>
        ///bssBankStatements</summary>
        bssBankStatements = 0,
        
        /// <summary>
        ///bssBankStatement</summary>
        bssBankStatement = 1,
        
        /// <summary>
        ///bssBankStatementsParams</summary>
        bssBankStatementsParams = 2,
        
        /// <summary>
        ///bssBankStatementParams</summary>
        bssBankStatementParams = 3,
        
        /// <summary>
        ///bssBankStatementsFilter</summary>
        bssBankStatementsFilter = 4,
    }
    
    
    /// <summary>
    ///The class exposes the following members:<br />Methods<br /><b><a href="SAPbobsCOM.BanksClass.SaveToFile.html">SaveToFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BanksClass.SaveXML.html">SaveXML</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BanksClass.GetAsXML.html">GetAsXML</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BanksClass.GetByKey.html">GetByKey</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BanksClass.Add.html">Add</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BanksClass.Update.html">Update</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BanksClass.Remove.html">Remove</a></b>&nbsp;&nbsp;&nbsp; 
    ///<p />

    ///<h3>Remarks</h3><div class="remarks">
    ///The class <b>Banks</b> is inheriting the following <a href="SAPbobsCOM.IBanks.html">interface</a>:<br /><a href="SAPbobsCOM.IBanks.html">IBanks</a><br />
    ///<p />

    ///The class <b>Banks</b> implements the following <a href="SAPbobsCOM.Banks.html">interface</a>:<br /><a href="SAPbobsCOM.Banks.html">Banks</a><br />
    ///</div>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("24AD49CD-DD3F-42CB-B745-5D6329BD0EDA")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class BanksClass : SAPbobsCOM.IBanks, SAPbobsCOM.Banks {
        /// <summary>
        /// The file name is sent as a BSTR. The method returns nothing, so a failed write can only
        /// appear as an exception raised from a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SaveToFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// Unlike the other string parameters, this one is ref with both In and Out. The caller's
        /// current string is sent as a BSTR, and whatever BSTR the COM object leaves in the
        /// parameter is copied back into the caller's variable. The variable may therefore hold a
        /// different string after the call. C# requires the variable to be definitely assigned
        /// before it is passed by ref.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SaveXML([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pbstrFileName) ;
        
        /// <summary>
        /// Returns the object's state as a BSTR that the marshaler turns into a managed string.
        /// Unlike SaveToFile and SaveXML, nothing is written to disk.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string GetAsXML() ;
        
        /// <summary>
        /// The key is passed by value as a 32-bit int. The bool result is marshaled from a COM
        /// VARIANT_BOOL by default, so a COM value of -1 arrives as true and 0 as false. A false
        /// result and an exception from a failing HRESULT are two separate outcomes for the caller
        /// to handle.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool GetByKey([System.Runtime.InteropServices.InAttribute()] int lAbsEntry) ;
        
        /// <summary>
        /// Add, Update and Remove here return an int rather than an object, unlike the service
        /// classes in this namespace. The value comes from the COM method's retval and reaches the
        /// caller unchanged. A failing HRESULT still throws instead of producing a return value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int Add() ;
        
        /// <summary>
        /// Same calling shape as Add: no arguments and an int result taken from the COM retval. The
        /// COM object decides what the number means; the wrapper only carries it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int Update() ;
        
        /// <summary>
        /// Same calling shape as Add and Update. Its dispatch id 9 follows theirs, and late-bound
        /// callers that invoke by id rely on these numbers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int Remove() ;
    }
    
    
    /// <summary>
    ///The class exposes the following members:<br />Methods<br /><b><a href="SAPbobsCOM.BarCodeClass.ToXMLFile.html">ToXMLFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodeClass.ToXMLString.html">ToXMLString</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodeClass.GetXMLSchema.html">GetXMLSchema</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodeClass.FromXMLFile.html">FromXMLFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodeClass.FromXMLString.html">FromXMLString</a></b>&nbsp;&nbsp;&nbsp; 
    ///<p />

    ///<h3>Remarks</h3><div class="remarks">
    ///The class <b>BarCode</b> is inheriting the following <a href="SAPbobsCOM.IBarCode.html">interface</a>:<br /><a href="SAPbobsCOM.IBarCode.html">IBarCode</a><br />
    ///<p />

    ///The class <b>BarCode</b> implements the following <a href="SAPbobsCOM.BarCode.html">interface</a>:<br /><a href="SAPbobsCOM.BarCode.html">BarCode</a><br />
    ///</div>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("A259CB72-2F50-4810-9CC1-02310AEC8CD9")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class BarCodeClass : SAPbobsCOM.IBarCode, SAPbobsCOM.BarCode {
        /// <summary>
        /// Sends the path as a BSTR and returns nothing. A failure in the COM call is raised as an
        /// exception rather than signalled by a result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// The returned BSTR is copied into a managed string and freed, so the text outlives the
        /// COM call. Its type matches the parameter of FromXMLString on this same class.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ToXMLString() ;
        
        /// <summary>
        /// Returns a BSTR turned into a managed string, like ToXMLString. The XML text produced
        /// here and the schema returned by this method are both plain strings, with no validation
        /// done by this wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string GetXMLSchema() ;
        
        /// <summary>
        /// The reverse direction of ToXMLFile: the COM object receives a path as a BSTR and loads
        /// from it into this object. Nothing is returned, so a failing load shows only as an
        /// exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// Takes XML text as a BSTR, the same type that ToXMLString returns. A string taken from
        /// one BarCode's ToXMLString can therefore be handed to another instance here. Errors come
        /// back as exceptions from a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML) ;
    }
    
    
    /// <summary>
    ///The class exposes the following members:<br />Methods<br /><b><a href="SAPbobsCOM.BarCodeParamsClass.ToXMLFile.html">ToXMLFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodeParamsClass.ToXMLString.html">ToXMLString</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodeParamsClass.GetXMLSchema.html">GetXMLSchema</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodeParamsClass.FromXMLFile.html">FromXMLFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodeParamsClass.FromXMLString.html">FromXMLString</a></b>&nbsp;&nbsp;&nbsp; 
    ///<p />

    ///<h3>Remarks</h3><div class="remarks">
    ///The class <b>BarCodeParams</b> is inheriting the following <a href="SAPbobsCOM.IBarCodeParams.html">interface</a>:<br /><a href="SAPbobsCOM.IBarCodeParams.html">IBarCodeParams</a><br />
    ///<p />

    ///The class <b>BarCodeParams</b> implements the following <a href="SAPbobsCOM.BarCodeParams.html">interface</a>:<br /><a href="SAPbobsCOM.BarCodeParams.html">BarCodeParams</a><br />
    ///</div>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("48CAB971-6EB8-42FD-91B2-759E6ED18734")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class BarCodeParamsClass : SAPbobsCOM.IBarCodeParams, SAPbobsCOM.BarCodeParams {
        /// <summary>
        /// The file path is marshaled as a BSTR. Because the method is void, the caller learns of a
        /// failure only through an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// The result BSTR becomes a managed string, and the marshaler frees the unmanaged copy, so
        /// the string is independent of this wrapper's lifetime.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ToXMLString() ;
        
        /// <summary>
        /// Returns the schema text as a managed string converted from a BSTR. Dispatch id 3 places
        /// it between ToXMLString and FromXMLFile for callers that bind by id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string GetXMLSchema() ;
        
        /// <summary>
        /// Loads this params object from the file at the given path, sent as a BSTR. A
        /// BarCodeParams filled this way can be passed to BarCodesServiceClass.Get or Delete, whose
        /// parameters have this type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// Accepts XML text as a BSTR, matching the output type of ToXMLString. A failing HRESULT
        /// from the COM side is raised as an exception, since there is no return value to carry it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML) ;
    }
    
    
    /// <summary>
    ///The class exposes the following members:<br />Methods<br /><b><a href="SAPbobsCOM.BarCodeParamsCollectionClass.GetEnumerator.html">GetEnumerator</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodeParamsCollectionClass.Item.html">Item</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodeParamsCollectionClass.Add.html">Add</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodeParamsCollectionClass.ToXMLFile.html">ToXMLFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodeParamsCollectionClass.ToXMLString.html">ToXMLString</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodeParamsCollectionClass.GetXMLSchema.html">GetXMLSchema</a></b>&nbsp;&nbsp;&nbsp; 
    ///<p />

    ///<h3>Remarks</h3><div class="remarks">
    ///The class <b>BarCodeParamsCollection</b> is inheriting the following <a href="SAPbobsCOM.IBarCodeParamsCollection.html">interface</a>:<br /><a href="SAPbobsCOM.IBarCodeParamsCollection.html">IBarCodeParamsCollection</a><br />
    ///<p />

    ///The class <b>BarCodeParamsCollection</b> implements the following <a href="SAPbobsCOM.BarCodeParamsCollection.html">interface</a>:<br /><a href="SAPbobsCOM.BarCodeParamsCollection.html">BarCodeParamsCollection</a><br />
    ///</div>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("8337FAA6-1E8F-4981-B404-A19A7F9874A3")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Reflection.DefaultMemberAttribute("Item")]
    public class BarCodeParamsCollectionClass : SAPbobsCOM.IBarCodeParamsCollection, SAPbobsCOM.BarCodeParamsCollection, System.Collections.IEnumerable {
        /// <summary>
        /// Dispatch id -4 marks the COM new-enumerator member, and the restricted flag keeps it out
        /// of late-bound listings. The custom marshaler adapts the IEnumVARIANT returned by COM to
        /// a managed IEnumerator. That adapter is how foreach over this IEnumerable reaches the COM
        /// collection, with each element arriving as object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, Cus" +
            "tomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a" +
            "")]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern System.Collections.IEnumerator GetEnumerator() ;
        
        /// <summary>
        /// Default member through dispatch id 0 and DefaultMemberAttribute. The index object is
        /// marshaled as a VARIANT carrying its boxed type: a long 2 would travel as VT_I8, while an
        /// int 2 travels as VT_I4. The result is already typed as BarCodeParams.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.BarCodeParams Item([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex) ;
        
        /// <summary>
        /// Returns a BarCodeParams interface pointer with no argument. The COM object determines
        /// what state the new item starts in.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern SAPbobsCOM.BarCodeParams Add() ;
        
        /// <summary>
        /// The file name goes across as a BSTR. The method returns nothing, so the caller sees a
        /// failure only as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// The BSTR result is copied into a managed string and freed by the marshaler, so it can be
        /// kept after the collection wrapper is released.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string ToXMLString() ;
        
        /// <summary>
        /// Returns the schema text as a managed string. The dispatch ids 3 to 5 on this class
        /// repeat the ones used by the XML members of BankStatementsParamsClass, and late-bound
        /// callers depend on them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema() ;
    }
    
    
    /// <summary>
    ///The class exposes the following members:<br />Methods<br /><b><a href="SAPbobsCOM.BarCodesServiceClass.GetDataInterface.html">GetDataInterface</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodesServiceClass.GetDataInterfaceFromXMLFile.html">GetDataInterfaceFromXMLFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodesServiceClass.GetDataInterfaceFromXMLString.html">GetDataInterfaceFromXMLString</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodesServiceClass.Get.html">Get</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodesServiceClass.Add.html">Add</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodesServiceClass.Update.html">Update</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodesServiceClass.Delete.html">Delete</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BarCodesServiceClass.GetList.html">GetList</a></b>&nbsp;&nbsp;&nbsp; 
    ///<p />

    ///<h3>Remarks</h3><div class="remarks">
    ///The class <b>BarCodesService</b> is inheriting the following <a href="SAPbobsCOM.IBarCodesService.html">interface</a>:<br /><a href="SAPbobsCOM.IBarCodesService.html">IBarCodesService</a><br />
    ///<p />

    ///The class <b>BarCodesService</b> implements the following <a href="SAPbobsCOM.BarCodesService.html">interface</a>:<br /><a href="SAPbobsCOM.BarCodesService.html">BarCodesService</a><br />
    ///</div>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("6BD12448-8796-4700-A152-666984C3270D")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class BarCodesServiceClass : SAPbobsCOM.IBarCodesService, SAPbobsCOM.BarCodesService {
        /// <summary>
        /// The enum argument is passed as its integer value; for example,
        /// BarCodesServiceDataInterfaces.bsBarCodeParams travels as 2. The object comes back
        /// through IDispatch, typed object, and needs a cast to BarCode or BarCodeParams. That cast
        /// queries the COM object and throws InvalidCastException if the interface is unsupported.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object GetDataInterface([System.Runtime.InteropServices.InAttribute()] SAPbobsCOM.BarCodesServiceDataInterfaces enumMSDI) ;
        
        /// <summary>
        /// Builds the result from an XML file whose path is sent as a BSTR. The returned object
        /// needs the same cast as the GetDataInterface result. Any failing HRESULT, including one
        /// for a file the COM side cannot use, is thrown as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object GetDataInterfaceFromXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// Takes XML text directly as a BSTR, for example the output of BarCodeClass.ToXMLString.
        /// The result is an IDispatch-typed object that the caller must cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object GetDataInterfaceFromXMLString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXMLString) ;
        
        /// <summary>
        /// Takes a BarCodeParams interface pointer and returns a typed BarCode. Because GetList
        /// yields BarCodeParams items through its Item method, an element read from that collection
        /// can be passed straight in here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SAPbobsCOM.BarCode Get([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] SAPbobsCOM.BarCodeParams pIBarcodeParams) ;
        
        /// <summary>
        /// Takes a BarCode and returns a BarCodeParams, the type that Get and Delete accept.
        /// Keeping the returned object lets the caller reach the same record later without building
        /// parameters by hand.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SAPbobsCOM.BarCodeParams Add([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] SAPbobsCOM.BarCode pIBarcode) ;
        
        /// <summary>
        /// Accepts a BarCode, the same type Get returns, so the read, change, Update sequence needs
        /// no conversion. It returns nothing, so success is only the absence of an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Update([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] SAPbobsCOM.BarCode pIBarcode) ;
        
        /// <summary>
        /// Takes the BarCodeParams type returned by Add or read from GetList's collection. Errors
        /// surface as exceptions because the method is void.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Delete([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] SAPbobsCOM.BarCodeParams pIBarcodeParams) ;
        
        /// <summary>
        /// Unlike BankStatementsServiceClass.GetBankStatementList, this takes no filter argument.
        /// It returns the BarCodeParamsCollection wrapped by BarCodeParamsCollectionClass, which
        /// supports foreach and Item for reading its elements.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SAPbobsCOM.BarCodeParamsCollection GetList() ;
    }
    
    
    /// <summary>
    ///BarCodesServiceDataInterfaces</summary>
    [System.Runtime.InteropServices.GuidAttribute("74B1F676-0AC9-4F21-8F21-E6DAD701DE73")]
    public enum BarCodesServiceDataInterfaces {
        
        /// <summary>
        ///bsBarCode</summary>
        bsBarCode = 0,
        
        /// <summary>
        ///bsBarCodeParamsCollection</summary>
        bsBarCodeParamsCollection = 1,
        
        /// <summary>
        ///bsBarCodeParams</summary>
        bsBarCodeParams = 2,
    }
    
    
    /// <summary>
    ///BaseDateSelectEnum</summary>
    [System.Runtime.InteropServices.GuidAttribute("56C0CEBA-6B44-4F7E-88FD-EF40C12DD03B")]
    public enum BaseDateSelectEnum {
        
        /// <summary>
        ///bdsFromDueDate</summary>
        bdsFromDueDate = 0,
        
        /// <summary>
        ///bdsFromLastDunningRun</summary>
        bdsFromLastDunningRun = 1,
    }
    
    
    /// <summary>
    ///The class exposes the following members:<br />Methods<br /><b><a href="SAPbobsCOM.BatchNumberDetailClass.ToXMLFile.html">ToXMLFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BatchNumberDetailClass.ToXMLString.html">ToXMLString</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BatchNumberDetailClass.GetXMLSchema.html">GetXMLSchema</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BatchNumberDetailClass.FromXMLFile.html">FromXMLFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BatchNumberDetailClass.FromXMLString.html">FromXMLString</a></b>&nbsp;&nbsp;&nbsp; 
    ///<p />

    ///<h3>Remarks</h3><div class="remarks">
    ///The class <b>BatchNumberDetail</b> is inheriting the following <a href="SAPbobsCOM.IBatchNumberDetail.html">interface</a>:<br /><a href="SAPbobsCOM.IBatchNumberDetail.html">IBatchNumberDetail</a><br />
    ///<p />

    ///The class <b>BatchNumberDetail</b> implements the following <a href="SAPbobsCOM.BatchNumberDetail.html">interface</a>:<br /><a href="SAPbobsCOM.BatchNumberDetail.html">BatchNumberDetail</a><br />
    ///</div>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("D8FB6CAE-94FF-49EB-9B87-0FDDAAA8C165")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class BatchNumberDetailClass : SAPbobsCOM.IBatchNumberDetail, SAPbobsCOM.BatchNumberDetail {
        /// <summary>
        /// The path is sent as a BSTR, and nothing is returned. A failure reported by the COM call
        /// reaches the caller as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// Produces a managed copy of the returned BSTR. The string can be passed to FromXMLString
        /// on another BatchNumberDetail, whose parameter has the same type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ToXMLString() ;
        
        /// <summary>
        /// Returns the schema as a managed string converted from a BSTR. The wrapper performs no
        /// checking of ToXMLString output against it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string GetXMLSchema() ;
        
        /// <summary>
        /// Loads from the file whose path is sent as a BSTR. A BatchNumberDetail filled this way
        /// has the parameter type of BatchNumberDetailsServiceClass.Update.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// Takes XML text as a BSTR. A failing HRESULT from parsing or applying it on the COM side
        /// becomes an exception, since the method has no result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML) ;
    }
    
    
    /// <summary>
    ///The class exposes the following members:<br />Methods<br /><b><a href="SAPbobsCOM.BatchNumberDetailParamsClass.ToXMLFile.html">ToXMLFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BatchNumberDetailParamsClass.ToXMLString.html">ToXMLString</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BatchNumberDetailParamsClass.GetXMLSchema.html">GetXMLSchema</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BatchNumberDetailParamsClass.FromXMLFile.html">FromXMLFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BatchNumberDetailParamsClass.FromXMLString.html">FromXMLString</a></b>&nbsp;&nbsp;&nbsp; 
    ///<p />

    ///<h3>Remarks</h3><div class="remarks">
    ///The class <b>BatchNumberDetailParams</b> is inheriting the following <a href="SAPbobsCOM.IBatchNumberDetailParams.html">interface</a>:<br /><a href="SAPbobsCOM.IBatchNumberDetailParams.html">IBatchNumberDetailParams</a><br />
    ///<p />

    ///The class <b>BatchNumberDetailParams</b> implements the following <a href="SAPbobsCOM.BatchNumberDetailParams.html">interface</a>:<br /><a href="SAPbobsCOM.BatchNumberDetailParams.html">BatchNumberDetailParams</a><br />
    ///</div>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("0362FE87-4255-455E-A6C8-A356C252767B")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class BatchNumberDetailParamsClass : SAPbobsCOM.IBatchNumberDetailParams, SAPbobsCOM.BatchNumberDetailParams {
        /// <summary>
        /// The file name is marshaled as a BSTR. The method returns nothing, so callers catch
        /// exceptions to detect a failed write.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ToXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// The returned BSTR is copied into a managed string and released, so the value stays
        /// usable after the wrapper goes away.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ToXMLString() ;
        
        /// <summary>
        /// Returns the schema text as a managed string. It has dispatch id 3 here, as on the other
        /// params classes in this namespace.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string GetXMLSchema() ;
        
        /// <summary>
        /// Loads this params object from a file path sent as a BSTR. The filled object is the
        /// argument type of BatchNumberDetailsServiceClass.Get.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// Accepts XML text as a BSTR, of the type ToXMLString returns. Any failure comes back as
        /// an exception raised from the HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void FromXMLString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML) ;
    }
    
    
    /// <summary>
    ///The class exposes the following members:<br />Methods<br /><b><a href="SAPbobsCOM.BatchNumberDetailsServiceClass.GetDataInterface.html">GetDataInterface</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BatchNumberDetailsServiceClass.GetDataInterfaceFromXMLFile.html">GetDataInterfaceFromXMLFile</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BatchNumberDetailsServiceClass.GetDataInterfaceFromXMLString.html">GetDataInterfaceFromXMLString</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BatchNumberDetailsServiceClass.Update.html">Update</a></b>&nbsp;&nbsp;&nbsp; <b><a href="SAPbobsCOM.BatchNumberDetailsServiceClass.Get.html">Get</a></b>&nbsp;&nbsp;&nbsp; 
    ///<p />

    ///<h3>Remarks</h3><div class="remarks">
    ///The class <b>BatchNumberDetailsService</b> is inheriting the following <a href="SAPbobsCOM.IBatchNumberDetailsService.html">interface</a>:<br /><a href="SAPbobsCOM.IBatchNumberDetailsService.html">IBatchNumberDetailsService</a><br />
    ///<p />

    ///The class <b>BatchNumberDetailsService</b> implements the following <a href="SAPbobsCOM.BatchNumberDetailsService.html">interface</a>:<br /><a href="SAPbobsCOM.BatchNumberDetailsService.html">BatchNumberDetailsService</a><br />
    ///</div>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.GuidAttribute("60469EFE-3F0E-4B28-B387-6F6ADFB367DF")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class BatchNumberDetailsServiceClass : SAPbobsCOM.IBatchNumberDetailsService, SAPbobsCOM.BatchNumberDetailsService {
        /// <summary>
        /// The enum value crosses as its integer; for example,
        /// BatchNumberDetailsServiceDataInterfaces.bndsBatchNumberDetailParams travels as 1. The
        /// IDispatch result is typed object, so the caller casts it. A cast to an interface the
        /// object lacks throws InvalidCastException.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object GetDataInterface([System.Runtime.InteropServices.InAttribute()] SAPbobsCOM.BatchNumberDetailsServiceDataInterfaces enumMSDI) ;
        
        /// <summary>
        /// Creates the object from an XML file path sent as a BSTR. Like GetDataInterface, the
        /// result needs a cast before it can be passed to Get or Update.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object GetDataInterfaceFromXMLFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName) ;
        
        /// <summary>
        /// Takes XML text as a BSTR instead of a path. The object it returns must be cast before
        /// use, and a failing HRESULT is thrown as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern object GetDataInterfaceFromXMLString([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXMLString) ;
        
        /// <summary>
        /// Among the data calls, this service offers only Update and Get. Update takes the
        /// BatchNumberDetail type that Get returns, so the supported sequence is Get, change,
        /// Update. It returns nothing, so a rejected change is seen only as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Update([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] SAPbobsCOM.BatchNumberDetail pIBatchNumberDetail) ;
        
        /// <summary>
        /// Takes a BatchNumberDetailParams, usually obtained from GetDataInterface with value 1 and
        /// then cast. It returns a typed BatchNumberDetail interface pointer that needs no further
        /// cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SAPbobsCOM.BatchNumberDetail Get([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] SAPbobsCOM.BatchNumberDetailParams pIBatchNumberDetailParams) ;
    }
    
    
    /// <summary>
    ///BatchNumberDetailsServiceDataInterfaces</summary>
    [System.Runtime.InteropServices.GuidAttribute("BBA98EA6-8E30-4B59-83FE-924DB068F8FF")]
    public enum BatchNumberDetailsServiceDataInterfaces {
        
        /// <summary>
        ///bndsBatchNumberDetail</summary>
        bndsBatchNumberDetail = 0,
        
        /// <summary>
        ///bndsBatchNumberDetailParams</summary>
        bndsBatchNumberDetailParams = 1,
    }
}
