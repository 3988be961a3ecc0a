/*
 * Declares managed views of COM dual interfaces for depreciation types, depreciation type pools
 * and determination criteria, so .NET code can call the COM objects that implement them. Each kind
 * of record comes in up to four shapes: an object that reads and writes XML, a params object that
 * identifies it, a collection of params, and a service. A caller gets a data object from the
 * service's GetDataInterface, fills it, and passes it to Get, Add, Update or Delete where the
 * service offers them. GetList returns a params collection that foreach can walk and Item can
 * index. No member has a managed body, so every call is marshaled to the COM object behind the
 * interface.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Collections;
using System.Reflection;
namespace SAPbobsCOM
{
	
	/// <summary>
	/// ComImport binds this interface to the COM interface with this GUID. DefaultMember("Item"),
	/// together with DispId(0) on Item, makes Item the default member for late-bound callers. The
	/// interface is dual and declares no InterfaceType, so early-bound calls go through the vtable
	/// in declaration order. Reordering, inserting or removing members therefore breaks calls.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("950FD3F2-1E68-42F8-BD4B-C36E36B30B1D"), DefaultMember("Item")]
	public interface IDepreciationTypeParamsCollection : IEnumerable
	{
		/// <summary>
		/// InternalCall with no body makes the runtime forward the call to the COM object. DispId
		/// -4 is the standard new-enum slot. The custom marshaler wraps the returned IEnumVARIANT
		/// as an IEnumerator, and that is what lets foreach walk the collection. 'new' hides
		/// IEnumerable.GetEnumerator so that this interop signature is the one used.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
		/// <summary>
		/// vtIndex is declared as object and marshaled as a VARIANT, so the COM side decides which
		/// key types it accepts. A key it rejects comes back as an exception from the failed
		/// HRESULT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		DepreciationTypeParams Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);
		/// <summary>
		/// Add takes no arguments and hands back a DepreciationTypeParams interface, so any values
		/// go onto the returned object rather than into the call. Its DispId of 2 and the gap after
		/// Item's 0 must match the type library as they stand.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		DepreciationTypeParams Add();
		/// <summary>
		/// The collection can only export itself to a file or string and give its schema. Unlike
		/// the single objects below, it has no FromXMLFile or FromXMLString.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		/// <summary>
		/// The BSTR result is turned into a managed string by the marshaler, which also frees the
		/// native buffer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();
	}

	
	/// <summary>
	/// Has the same five XML members with the same DISPIDs 1 to 5 as IDepreciationTypePoolParams.
	/// Only the GUID tells the two apart when COM is queried for them.
	/// </summary>
	[ComImport, Guid("70D757B6-FA8A-4E4D-B6A2-EC2490F92DE7"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
	public interface IDepreciationTypePool
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();
		/// <summary>
		/// FromXMLFile and FromXMLString load state into this existing object and return nothing.
		/// Any failure reaches the caller only as an exception raised from the COM call's HRESULT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	
	/// <summary>
	/// Instances of the matching params type are what the pools service's Get and Delete take as a
	/// key, and what its Add returns.
	/// </summary>
	[ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("E1D36818-09F9-4ECA-A13A-14FFD5DC006F")]
	public interface IDepreciationTypePoolParams
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		void FromXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		void FromXMLString([In][MarshalAs(UnmanagedType.BStr)] string bstrXML);
	}

	
	/// <summary>
	/// Mirrors IDepreciationTypeParamsCollection with the same DISPIDs and vtable order, but uses
	/// pool params in place of type params.
	/// </summary>
	[ComImport, Guid("145C0A7C-29C7-4367-A7D8-3B6821F70553"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), DefaultMember("Item")]
	public interface IDepreciationTypePoolParamsCollection : IEnumerable
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		DepreciationTypePoolParams Item([In][MarshalAs(UnmanagedType.Struct)] object vtIndex);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		DepreciationTypePoolParams Add();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(3)]
		void ToXMLFile([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();
	}

	
	/// <summary>
	/// Service over depreciation type pools. It has data-interface factories at DISPIDs 1 to 3 and
	/// record operations at 10 to 14.
	/// </summary>
	[Guid("DA4A1BBE-2E85-41BE-B871-B545398D2ABA"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), ComImport]
	public interface IDepreciationTypePoolsService
	{
        /// <summary>
        /// The result is marshaled from IDispatch as a plain object. The caller must cast it to the
        /// interface that matches the enum value it passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterface([In] DepreciationTypePoolsServiceDataInterfaces enumMSDI);
        /// <summary>
        /// Builds the data object from XML in a file rather than from an enum value. The result
        /// still needs a cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        
        /// <summary>
        /// Get takes params, not a pool. Add returns the same params type that Get and Delete
        /// accept, so its result can be passed straight back to them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        DepreciationTypePool Get([In, MarshalAs(UnmanagedType.Interface)] DepreciationTypePoolParams pIDepreciationTypePoolParams);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        DepreciationTypePoolParams Add([In, MarshalAs(UnmanagedType.Interface)] DepreciationTypePool pIDepreciationTypePool);
        
        /// <summary>
        /// Update takes the full pool object, while Delete takes only params.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(12)]
        void Update([In, MarshalAs(UnmanagedType.Interface)] DepreciationTypePool pIDepreciationTypePool);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(13)]
        void Delete([In, MarshalAs(UnmanagedType.Interface)] DepreciationTypePoolParams pIDepreciationTypePoolParams);
        
        /// <summary>
        /// GetList takes no filter and returns the whole params collection for the pools the
        /// service exposes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(14)]
        [return: MarshalAs(UnmanagedType.Interface)]
        DepreciationTypePoolParamsCollection GetList();
	}

	
	/// <summary>
	/// Same shape and DISPIDs as IDepreciationTypePoolsService, but works with DepreciationType and
	/// DepreciationTypeParams.
	/// </summary>
	[Guid("20CB41EC-289F-4151-8EB9-B8ED07F5CF87"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), ComImport]
	public interface IDepreciationTypesService
	{
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterface([In] DepreciationTypesServiceDataInterfaces enumMSDI);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        DepreciationType Get([In, MarshalAs(UnmanagedType.Interface)] DepreciationTypeParams pIDepreciationTypeParams);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        DepreciationTypeParams Add([In, MarshalAs(UnmanagedType.Interface)] DepreciationType pIDepreciationType);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(12)]
        void Update([In, MarshalAs(UnmanagedType.Interface)] DepreciationType pIDepreciationType);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(13)]
        void Delete([In, MarshalAs(UnmanagedType.Interface)] DepreciationTypeParams pIDepreciationTypeParams);
        
        /// <summary>
        /// GetList returns the collection whose Item and Add hand out DepreciationTypeParams.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(14)]
        [return: MarshalAs(UnmanagedType.Interface)]
        DepreciationTypeParamsCollection GetList();
	}

	
	/// <summary>
	/// XML members use the same DISPIDs 1 to 5 as the other single-object interfaces. Attribute
	/// order within each declaration has no effect on binding.
	/// </summary>
	[Guid("456257C2-4E25-4F63-A25C-77FF4B85B9D5"), ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
	public interface IDeterminationCriteria
	{
		[DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
		void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		void FromXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);
	}

	
	/// <summary>
	/// The params type that identifies a determination criteria record for Get and appears in the
	/// list returned by GetList.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), ComImport, Guid("5D988EBB-D26E-4736-A99D-E18759944863")]
	public interface IDeterminationCriteriaParams
	{
		[DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
		void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
		void FromXMLString([MarshalAs(UnmanagedType.BStr), In] string bstrXML);
	}

	
	/// <summary>
	/// Same layout as the other params collections: enumerator at -4, Item at 0, Add at 2, then XML
	/// export at 3 to 5.
	/// </summary>
	[Guid("DA4E9BD4-E5F8-4A62-B259-BCC00755A360"), ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), DefaultMember("Item")]
	public interface IDeterminationCriteriaParamsCollection : IEnumerable
	{
		[TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
		[DispId(0), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		DeterminationCriteriaParams Item([MarshalAs(UnmanagedType.Struct), In] object vtIndex);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		[return: MarshalAs(UnmanagedType.Interface)]
		DeterminationCriteriaParams Add();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		void ToXMLFile([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ToXMLString();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetXMLSchema();
	}

	
	/// <summary>
	/// Unlike the two depreciation services, this one has no Add or Delete. As a result, Update
	/// sits at DispId 11 and GetList at 12, and the vtable order is GetDataInterface, the two XML
	/// factories, Get, Update, GetList. Code copied from the other services must not assume their
	/// DISPIDs.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("4455A1A8-5B1C-4181-BC90-330129F0F248"), ComImport]
	public interface IDeterminationCriteriasService
	{
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterface([In] DeterminationCriteriasServiceDataInterfaces enumMSDI);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        DeterminationCriteria Get([In, MarshalAs(UnmanagedType.Interface)] DeterminationCriteriaParams pIDeterminationCriteriaParams);
        
        /// <summary>
        /// Update is the only write operation here, so through this interface a determination
        /// criteria record can only be changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        void Update([In, MarshalAs(UnmanagedType.Interface)] DeterminationCriteria pIDeterminationCriteria);
        
        /// <summary>
        /// Returns a DeterminationCriteriaParamsCollection. Its entries can be passed to Get to
        /// load each record.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(12)]
        [return: MarshalAs(UnmanagedType.Interface)]
        DeterminationCriteriaParamsCollection GetList();
	}

}
