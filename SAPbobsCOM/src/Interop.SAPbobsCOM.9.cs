namespace SAPbobsCOM
{


    #region class EmployeeStatus

    /// <summary>
    ///	Class Description: EmployeeStatus business object 
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	[System.Runtime.InteropServices.Guid("94ED0A9A-86D3-4BD7-B382-60FEE3FD0650")]
	public class EmployeeStatusClass : SAPbobsCOM.IEmployeeStatus, SAPbobsCOM.EmployeeStatus
	{
		/// <summary>
		/// 	Method Description: Save the EmployeeStatus business object to a file path		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrFileName</term>
		/// 	
		/// <description>The file path where the XML document will be created</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(1)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Save the EmployeeStatus business object to a string		
		/// 
		/// <para align="left">Return Value: A string represents the XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(2)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
	
		/// <summary>
		/// 	Method Description: Returns the schema of the Business Object used by ToXMLFile and ToXMLString		
		/// 
		/// <para align="left">Return Value: A string contains the schema XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(3)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	
		/// <summary>
		/// 	Method Description: Load the EmployeeStatus business object from a file path		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrFileName</term>
		/// 	
		/// <description>The file path where the XML document will be loaded</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(4)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Load the EmployeeStatus business object from a string		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrXML</term>
		/// 	
		/// <description>The XML string that is loaded into the business object</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(5)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
	
	}

    #endregion 

    #region class EmployeeStatusParams

    /// <summary>
    ///	Class Description: EmployeeStatusParams object is used by methods and properties in the Employee Statuses Service object for getting a specific employee status in the underlying SAP Business One Company object
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	[System.Runtime.InteropServices.Guid("23FB1FB9-0775-4E18-AA90-931A1FC9A999")]
	public class EmployeeStatusParamsClass : SAPbobsCOM.IEmployeeStatusParams, SAPbobsCOM.EmployeeStatusParams
	{
		/// <summary>
		/// 	Method Description: Save the EmployeeStatusParams business object to a file path		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrFileName</term>
		/// 	
		/// <description>The file path where the XML document will be created</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(1)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Save the EmployeeStatusParams business object to a string		
		/// 
		/// <para align="left">Return Value: A string represents the XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(2)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
	
		/// <summary>
		/// 	Method Description: Returns the schema of the Business Object used by ToXMLFile and ToXMLString		
		/// 
		/// <para align="left">Return Value: A string contains the schema XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(3)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	
		/// <summary>
		/// 	Method Description: Load the EmployeeStatusParams business object from a file path		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrFileName</term>
		/// 	
		/// <description>The file path where the XML document will be loaded</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(4)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Load the EmployeeStatusParams business object from a string		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrXML</term>
		/// 	
		/// <description>The XML string that is loaded into the business object</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(5)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
	
	}

    #endregion 

    #region class EmployeeStatusParamsCollection

    /// <summary>
    ///	Class Description: EmployeeStatusParamsCollection contains between zero to infinite EmployeeStatusParams, that is used by methods and properties in the Employee Statuses Service object for getting a specific employee status in the underlying SAP Business One Company object
    /// </summary>
    [System.Reflection.DefaultMember("Item")]
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	[System.Runtime.InteropServices.Guid("005BAD14-CE69-445B-832E-03F279212ABB")]
	public class EmployeeStatusParamsCollectionClass : SAPbobsCOM.IEmployeeStatusParamsCollection, SAPbobsCOM.EmployeeStatusParamsCollection, System.Collections.IEnumerable
	{
		/// <summary>
		/// Enumeration of the collection in SAPbobsCOM.EmployeeStatusParamsCollection
		/// </summary>
		[System.Runtime.InteropServices.DispId(-4)]
		[System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
		public virtual extern System.Collections.IEnumerator GetEnumerator();
	
		/// <summary>
		/// 	Method Description: Returns an EmployeeStatusParams item from the collection		
		/// 
		/// <para align="left">Return Value: The EmployeeStatusParams object</para>
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> vtIndex</term>
		/// 	
		/// <description>The index of the object to get from the collection</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(0)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern EmployeeStatusParams Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
	
		/// <summary>
		/// 	Method Description: Adds a new EmployeeStatusParams object to the collection 		
		/// 
		/// <para align="left">Return Value: The new EmployeeStatusParams added</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(2)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern EmployeeStatusParams Add();
	
		/// <summary>
		/// 	Method Description: Save the EmployeeStatusParamsCollection business object to a file path		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrFileName</term>
		/// 	
		/// <description>The file path where the XML document will be created</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(3)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Save the EmployeeStatusParamsCollection business object to a string		
		/// 
		/// <para align="left">Return Value: A string represents the XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(4)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
	
		/// <summary>
		/// 	Method Description: Returns the schema of the Business Object used by ToXMLFile and ToXMLString		
		/// 
		/// <para align="left">Return Value: A string contains the schema XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(5)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	
	}

    #endregion 

    #region class EmployeeStatusService

    /// <summary>
    ///	Class Description: Employee Status Service object, that contains methods and properties used to take action on a specific employee status in the underlying SAP Business One Company object
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	[System.Runtime.InteropServices.Guid("FA359427-6C08-4AA8-A043-C59A81BB8E63")]
	public class EmployeeStatusServiceClass : SAPbobsCOM.IEmployeeStatusService, SAPbobsCOM.EmployeeStatusService
	{
		/// <summary>
		/// 	Method Description: Returns a new employee status data interface that automatically synchronizes with the employee status			
		/// 
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term>enumMSDI</term>
		/// 	
		/// <description>Interface type</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">Return Value: The data interface that automatically synchronizes with the employee status</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(1)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterface([System.Runtime.InteropServices.In]EmployeeStatusServiceDataInterfaces enumMSDI);
	
		/// <summary>
		/// 	Method Description: Loads a new data interface that automatically synchronizes with the employee status, from the content of an existing XML		
		/// 
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term>bstrFileName</term>
		/// 	
		/// <description>XML File Name</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">Return Value: The data interface that automatically synchronizes with the employee status</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(2)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Loads a new data interface that automatically synchronizes with the employee status, from the content of an XML string		
		/// 
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term>bstrXMLString</term>
		/// 	
		/// <description>XML string</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">Return Value: The data interface that automatically synchronizes with the employee status</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(3)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]string bstrXMLString);
	
		/// <summary>
		/// 	Method Description: Returns an employee status object according to a given specified key		
		/// 
		/// <para align="left">Return Value: The employee status object that has the specified key</para>
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> pIEmployeeStatusParams</term>
		/// 	
		/// <description>The key of the required employee status</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(10)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern EmployeeStatus Get([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]EmployeeStatusParams pIEmployeeStatusParams);
	
		/// <summary>
		/// 	Method Description: Adds a new employee status object to the system		
		/// 
		/// <para align="left">Return Value: The key of the new employee status object</para>
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> pIEmployeeStatus</term>
		/// 	
		/// <description>Employee status object to be used as base for the new employee status</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(11)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern EmployeeStatusParams Add([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]EmployeeStatus pIEmployeeStatus);
	
		/// <summary>
		/// 	Method Description: Updates an existing employee status object in the system		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> pIEmployeeStatus</term>
		/// 	
		/// <description>Employee status object to be updated</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(12)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Update([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]EmployeeStatus pIEmployeeStatus);
	
		/// <summary>
		/// 	Method Description: Deletes an existing employee status object in the system		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> pIEmployeeStatusParams</term>
		/// 	
		/// <description>The key of the employee status to be deleted</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(13)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void Delete([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]EmployeeStatusParams pIEmployeeStatusParams);
	
		/// <summary>
		/// 	Method Description: Returns a collection of all the employee statuses that are in the system		
		/// 
		/// <para align="left">Return Value: The list of employee statuses</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(14)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern EmployeeStatusParamsCollection GetList();
	
	}

    #endregion 

    /// <summary>
    /// Types of data interfaces of the EmployeeStatusService 
    /// </summary>
	[System.Runtime.InteropServices.Guid("163DA404-47BE-499B-BBB0-8C01F322EC50")]
	public enum EmployeeStatusServiceDataInterfaces
	{
		/// <summary>
		///	EmployeeStatus interface
		/// </summary>
		essEmployeeStatus = 0,
		/// <summary>
		///	EmployeeStatusParamsCollection interface
		/// </summary>
		essEmployeeStatusParamsCollection = 1,
		/// <summary>
		///	EmployeeStatusParams interface
		/// </summary>
		essEmployeeStatusParams = 2
	}

    #region class EmployeeTransfer

    /// <summary>
    ///	Class Description: EmployeeTransfer business object 
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	[System.Runtime.InteropServices.Guid("38DFDAC8-1F86-4E1D-9CDE-00425A5143BA")]
	public class EmployeeTransferClass : SAPbobsCOM.IEmployeeTransfer, SAPbobsCOM.EmployeeTransfer
	{
		/// <summary>
		/// 	Method Description: Save the EmployeeTransfer business object to a file path		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrFileName</term>
		/// 	
		/// <description>The file path where the XML document will be created</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(1)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Save the EmployeeTransfer business object to a string		
		/// 
		/// <para align="left">Return Value: A string represents the XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(2)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
	
		/// <summary>
		/// 	Method Description: Returns the schema of the Business Object used by ToXMLFile and ToXMLString		
		/// 
		/// <para align="left">Return Value: A string contains the schema XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(3)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	
		/// <summary>
		/// 	Method Description: Load the EmployeeTransfer business object from a file path		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrFileName</term>
		/// 	
		/// <description>The file path where the XML document will be loaded</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(4)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Load the EmployeeTransfer business object from a string		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrXML</term>
		/// 	
		/// <description>The XML string that is loaded into the business object</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(5)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
	
	}

    #endregion 

    #region class EmployeeTransferDetail

    /// <summary>
    ///	Class Description: EmployeeTransferDetail business object 
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	[System.Runtime.InteropServices.Guid("05F0D981-435B-46CE-B13D-25D4A87B8088")]
	public class EmployeeTransferDetailClass : SAPbobsCOM.IEmployeeTransferDetail, SAPbobsCOM.EmployeeTransferDetail
	{
		/// <summary>
		/// 	Method Description: Save the EmployeeTransferDetail business object to a file path		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrFileName</term>
		/// 	
		/// <description>The file path where the XML document will be created</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(1)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Save the EmployeeTransferDetail business object to a string		
		/// 
		/// <para align="left">Return Value: A string represents the XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(2)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
	
		/// <summary>
		/// 	Method Description: Returns the schema of the Business Object used by ToXMLFile and ToXMLString		
		/// 
		/// <para align="left">Return Value: A string contains the schema XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(3)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	
		/// <summary>
		/// 	Method Description: Load the EmployeeTransferDetail business object from a file path		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrFileName</term>
		/// 	
		/// <description>The file path where the XML document will be loaded</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(4)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Load the EmployeeTransferDetail business object from a string		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrXML</term>
		/// 	
		/// <description>The XML string that is loaded into the business object</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(5)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
	
	}

    #endregion 

    #region class EmployeeTransferDetails

    /// <summary>
    ///	Class Description: EmployeeTransferDetails contains between zero to infinite EmployeeTransferDetail
    /// </summary>
    [System.Reflection.DefaultMember("Item")]
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	[System.Runtime.InteropServices.Guid("AAD58C85-8182-4A48-AC46-3D29F6E02F83")]
	public class EmployeeTransferDetailsClass : SAPbobsCOM.IEmployeeTransferDetails, SAPbobsCOM.EmployeeTransferDetails, System.Collections.IEnumerable
	{
		/// <summary>
		/// Enumeration of the collection in SAPbobsCOM.EmployeeTransferDetails
		/// </summary>
		[System.Runtime.InteropServices.DispId(-4)]
		[System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
		public virtual extern System.Collections.IEnumerator GetEnumerator();
	
		/// <summary>
		/// 	Method Description: Returns an EmployeeTransferDetail item from the collection		
		/// 
		/// <para align="left">Return Value: The EmployeeTransferDetail object</para>
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> vtIndex</term>
		/// 	
		/// <description>The index of the object to get from the collection</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(0)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern EmployeeTransferDetail Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
	
		/// <summary>
		/// 	Method Description: Adds a new EmployeeTransferDetail object to the collection 		
		/// 
		/// <para align="left">Return Value: The new EmployeeTransferDetail added</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(2)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern EmployeeTransferDetail Add();
	
		/// <summary>
		/// 	Method Description: Save the EmployeeTransferDetails business object to a file path		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrFileName</term>
		/// 	
		/// <description>The file path where the XML document will be created</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(3)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Save the EmployeeTransferDetails business object to a string		
		/// 
		/// <para align="left">Return Value: A string represents the XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(4)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
	
		/// <summary>
		/// 	Method Description: Returns the schema of the Business Object used by ToXMLFile and ToXMLString		
		/// 
		/// <para align="left">Return Value: A string contains the schema XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(5)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	
	}

    #endregion 

    #region class EmployeeTransferParams

    /// <summary>
    ///	Class Description: EmployeeTransferParams object is used by methods and properties in the Employee Transfers Service object for getting a specific employee transfer in the underlying SAP Business One Company object
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	[System.Runtime.InteropServices.Guid("BDDB80DE-CB4A-44DC-8BAC-1F1169E23805")]
	public class EmployeeTransferParamsClass : SAPbobsCOM.IEmployeeTransferParams, SAPbobsCOM.EmployeeTransferParams
	{
		/// <summary>
		/// 	Method Description: Save the EmployeeTransferParams business object to a file path		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrFileName</term>
		/// 	
		/// <description>The file path where the XML document will be created</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(1)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Save the EmployeeTransferParams business object to a string		
		/// 
		/// <para align="left">Return Value: A string represents the XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(2)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
	
		/// <summary>
		/// 	Method Description: Returns the schema of the Business Object used by ToXMLFile and ToXMLString		
		/// 
		/// <para align="left">Return Value: A string contains the schema XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(3)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	
		/// <summary>
		/// 	Method Description: Load the EmployeeTransferParams business object from a file path		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrFileName</term>
		/// 	
		/// <description>The file path where the XML document will be loaded</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(4)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Load the EmployeeTransferParams business object from a string		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrXML</term>
		/// 	
		/// <description>The XML string that is loaded into the business object</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(5)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void FromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXML);
	
	}

    #endregion 

    /// <summary>
    /// EmployeeTransferProcessingStatusEnum 
    /// </summary>
	[System.Runtime.InteropServices.Guid("D7C47F77-8207-4E80-BE7E-668E6E80580C")]
	public enum EmployeeTransferProcessingStatusEnum
	{
		/// <summary>
		/// 0
		/// </summary>
		etps_New = 0,
		/// <summary>
		/// 1
		/// </summary>
		etps_Sent = 1,
		/// <summary>
		/// 2
		/// </summary>
		etps_Accepted = 2,
		/// <summary>
		/// 3
		/// </summary>
		etps_Error = 3
	}

    /// <summary>
    /// EmployeeTransferStatusEnum 
    /// </summary>
	[System.Runtime.InteropServices.Guid("EA2FFB8A-7342-4C46-AAC0-9DCAEA090F70")]
	public enum EmployeeTransferStatusEnum
	{
		/// <summary>
		/// 0
		/// </summary>
		ets_New = 0,
		/// <summary>
		/// 1
		/// </summary>
		ets_Processing = 1,
		/// <summary>
		/// 2
		/// </summary>
		ets_Sent = 2,
		/// <summary>
		/// 3
		/// </summary>
		ets_Received = 3,
		/// <summary>
		/// 4
		/// </summary>
		ets_Accepted = 4,
		/// <summary>
		/// 5
		/// </summary>
		ets_Error = 5
	}

    #region class EmployeeTransfersParams

    /// <summary>
    ///	Class Description: EmployeeTransfersParams contains between zero to infinite EmployeeTransferParams in the EmployeeTransferParamsCollection, which is used by methods and properties in the service object for getting a specific employee transfer in the underlying SAP Business One Company object
    /// </summary>
    [System.Reflection.DefaultMember("Item")]
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	[System.Runtime.InteropServices.Guid("2FCB8823-03A3-47F9-BC0B-EEC815138967")]
	public class EmployeeTransfersParamsClass : SAPbobsCOM.IEmployeeTransfersParams, SAPbobsCOM.EmployeeTransfersParams, System.Collections.IEnumerable
	{
		/// <summary>
		/// Enumeration of the collection in SAPbobsCOM.EmployeeTransfersParams
		/// </summary>
		[System.Runtime.InteropServices.DispId(-4)]
		[System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
		public virtual extern System.Collections.IEnumerator GetEnumerator();
	
		/// <summary>
		/// 	Method Description: Returns an employee transfer params object from the collection		
		/// 
		/// <para align="left">Return Value: The employee transfer params object</para>
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> vtIndex</term>
		/// 	
		/// <description>The index of the object to get from the collection</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(0)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern EmployeeTransferParams Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vtIndex);
	
		/// <summary>
		/// 	Method Description: Adds a new EmployeeTransferParams object to the collection 		
		/// 
		/// <para align="left">Return Value: The new EmployeeTransferParams added</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(2)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern EmployeeTransferParams Add();
	
		/// <summary>
		/// 	Method Description: Save the EmployeeTransfersParams business object to a file path		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> bstrFileName</term>
		/// 	
		/// <description>The file path where the XML document will be created</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(3)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void ToXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Save the EmployeeTransfersParams business object to a string		
		/// 
		/// <para align="left">Return Value: A string represents the XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(4)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string ToXMLString();
	
		/// <summary>
		/// 	Method Description: Returns the schema of the Business Object used by ToXMLFile and ToXMLString		
		/// 
		/// <para align="left">Return Value: A string contains the schema XML document</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(5)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		public virtual extern string GetXMLSchema();
	
	}

    #endregion 

    #region class EmployeeTransfersService

    /// <summary>
    ///	Class Description: Employee Transfers Service object, that contains methods and properties used to take action on a specific employee transfer in the underlying SAP Business One Company object
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
	[System.Runtime.InteropServices.ComImport]
	[System.Runtime.InteropServices.Guid("E8E96048-6DF2-4DE2-8311-72582D7F4512")]
	public class EmployeeTransfersServiceClass : SAPbobsCOM.IEmployeeTransfersService, SAPbobsCOM.EmployeeTransfersService
	{
		/// <summary>
		/// 	Method Description: Returns a new employee transfer data interface that automatically synchronizes with the employee transfer			
		/// 
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term>enumMSDI</term>
		/// 	
		/// <description>Interface type</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">Return Value: The data interface that automatically synchronizes with the employee transfer</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(1)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterface([System.Runtime.InteropServices.In]EmployeeTransfersServiceDataInterfaces enumMSDI);
	
		/// <summary>
		/// 	Method Description: Loads a new data interface that automatically synchronizes with the employee transfer, from the content of an existing XML		
		/// 
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term>bstrFileName</term>
		/// 	
		/// <description>XML File Name</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">Return Value: The data interface that automatically synchronizes with the employee transfer</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(2)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]string bstrFileName);
	
		/// <summary>
		/// 	Method Description: Loads a new data interface that automatically synchronizes with the employee transfer, from the content of an XML string		
		/// 
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term>bstrXMLString</term>
		/// 	
		/// <description>XML string</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">Return Value: The data interface that automatically synchronizes with the employee transfer</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(3)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
		public virtual extern object GetDataInterfaceFromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]string bstrXMLString);
	
		/// <summary>
		/// 	Method Description: Returns an employee transfer object according to a given specified key		
		/// 
		/// <para align="left">Return Value: The employee transfer object that has the specified key</para>
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> pIEmployeeTransferParams</term>
		/// 	
		/// <description>The key of the required employee transfer</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(10)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern EmployeeTransfer GetEmployeeTransfer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]EmployeeTransferParams pIEmployeeTransferParams);
	
		/// <summary>
		/// 	Method Description: Adds a new employee transfer object to the system		
		/// 
		/// <para align="left">Return Value: The key of the new employee transfer object</para>
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> pIEmployeeTransfer</term>
		/// 	
		/// <description>Employee transfer object to be used as base for the new employee transfer</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(11)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern EmployeeTransferParams AddEmployeeTransfer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]EmployeeTransfer pIEmployeeTransfer);
	
		/// <summary>
		/// 	Method Description: Updates an existing employee transfer object in the system		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> pIEmployeeTransfer</term>
		/// 	
		/// <description>Employee transfer object to be updated</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(12)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void UpdateEmployeeTransfer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]EmployeeTransfer pIEmployeeTransfer);
	
		/// <summary>
		/// 	Method Description: Deletes an existing employee transfer object in the system		
		/// 
		/// 	
		/// <para align="left">Parameter Description: </para>
		/// 
		/// 	
		/// <list type="table">
		/// 	
		/// <item>
		/// 	
		/// <term> pIEmployeeTransferParams</term>
		/// 	
		/// <description>The key of the employee transfer to be deleted</description>
		/// 	
		/// </item>
		/// 	
		/// </list>
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(13)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		public virtual extern void DeleteEmployeeTransfer([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]EmployeeTransferParams pIEmployeeTransferParams);
	
		/// <summary>
		/// 	Method Description: Returns a collection of all the employee transfers that are in the system		
		/// 
		/// <para align="left">Return Value: The list of employee transfers</para>
		/// 
		/// 	
		/// 	
		/// <para align="left">&#160;</para>
		/// 	
		/// 	
		/// </summary>
		[System.Runtime.InteropServices.DispId(14)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return:System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
		public virtual extern EmployeeTransfersParams GetEmployeeTransferList();
	
	}

    #endregion 
}
