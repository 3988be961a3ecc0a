/*
 * Declares managed wrappers for COM classes. Each class is marked ComImport with a fixed Guid, so
 * creating one with new asks COM for that class. Every method is extern with InternalCall, so it
 * has no managed body: the runtime forwards the call to the COM object and marshals arguments and
 * results as the attributes specify. Two shapes recur: enumerable collections with an enumerator,
 * a default Item accessor, Add and XML export; and single parameter objects that also load
 * themselves from XML. The two service classes hand out untyped data objects from
 * GetDataInterface, chosen by an enum value, and take and return typed parameter objects in their
 * other methods.
 */
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

	namespace SAPbobsCOM
	{		
		/// <summary>
		/// The collection of series definitions
		/// </summary>
		[ClassInterface(ClassInterfaceType.None)]
		[Guid("E097B000-F885-401A-A265-5E46F074A5F4")]		
		[System.Runtime.InteropServices.ComImport]
		[TypeLibType(TypeLibTypeFlags.FCanCreate)]
		[DefaultMember("Item")]
		public class CertificateSeriesParamsCollectionClass : ICertificateSeriesParamsCollection,  CertificateSeriesParamsCollection, System.Collections.IEnumerable
		{
	        /// <summary>
	        /// DispId -4 is the standard new-enumerator slot that foreach and late-bound clients
	        /// look up. The custom marshaler turns the COM enumerator into a
	        /// System.Collections.IEnumerator, so a foreach over this class walks the COM
	        /// collection. FRestricted marks the member as restricted in the type library.
	        /// </summary>
	        [MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(-4)]
			[TypeLibFunc(TypeLibFuncFlags.FRestricted)]			
			[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
			public virtual extern System.Collections.IEnumerator GetEnumerator();
            /// <summary>
            /// DispId 0 is the default-value slot, matching DefaultMember("Item") on the class, so
            /// late-bound callers can index the collection directly. The index travels as a
            /// VARIANT, so which index types are accepted and what happens out of range are decided
            /// by the COM object, not here.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(0)]			
			[return: MarshalAs(UnmanagedType.Interface)]
			public virtual extern CertificateSeriesParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
            /// <summary>
            /// Takes no arguments, so the COM collection creates the element itself and hands it
            /// back as a CertificateSeriesParams interface.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(2)]			
			[return: MarshalAs(UnmanagedType.Interface)]
			public virtual extern CertificateSeriesParams Add();
            /// <summary>
            /// The file name is passed as a BSTR. Writing the file and any failure happen on the
            /// COM side, and a failing HRESULT reaches managed code as an exception.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(3)]			
			public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
			/// <summary>
			/// The XML comes back as a BSTR and is converted to a managed string, so nothing
			/// touches the file system.
			/// </summary>
			[MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(4)]			
			[return: MarshalAs(UnmanagedType.BStr)]
			public virtual extern string ToXMLString();
            /// <summary>
            /// Returns the schema text for the XML produced by the two export methods above.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(5)]			
			[return: MarshalAs(UnmanagedType.BStr)]
			public virtual extern string GetXMLSchema();
		}
		
		/// <summary>
		/// The main Certificate Serial Series services
		/// </summary>	
		[ClassInterface(ClassInterfaceType.None)]
		[Guid("C4E7259B-2770-4451-9C0F-0757F5BE9FD7")]
		[System.Runtime.InteropServices.ComImport]		
		[TypeLibType(TypeLibTypeFlags.FCanCreate)]
		public class CertificateSeriesServiceClass : CertificateSeriesService, ICertificateSeriesService
		{
            /// <summary>
            /// The enum value selects which data object the COM side builds. The result is
            /// marshalled as IDispatch and typed as object, so the caller must cast it, and a cast
            /// to an interface the object lacks throws InvalidCastException.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(1)]
			
			[return: MarshalAs(UnmanagedType.IDispatch)]
			public virtual extern object GetDataInterface([In] CertificateSeriesServiceDataInterfaces enumMSDI);
            /// <summary>
            /// Builds a data object from serialized XML read from the named file instead of from an
            /// enum value; the result is untyped, as with GetDataInterface.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(2)]			
			[return: MarshalAs(UnmanagedType.IDispatch)]
			public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
            /// <summary>
            /// Same as the file variant, but the XML is passed in memory as a BSTR.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(3)]			
			[return: MarshalAs(UnmanagedType.IDispatch)]
			public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
            /// <summary>
            /// Takes a CertificateSeries and returns a CertificateSeriesParams. That is the type
            /// DeleteCertificateSeries and GetCertificateSeries accept, so the returned value can
            /// be kept and passed back to them.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(10)]			
			[return: MarshalAs(UnmanagedType.Interface)]
			public virtual extern CertificateSeriesParams AddCertificateSeries([In, MarshalAs(UnmanagedType.Interface)] CertificateSeries pICertificateSeries);
            /// <summary>
            /// Returns nothing, so a rejected update can only surface as an exception raised from
            /// the COM call.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(11)]			
			public virtual extern void UpdateCertificateSeries([In, MarshalAs(UnmanagedType.Interface)] CertificateSeries pICertificateSeries);
            /// <summary>
            /// Identifies the series by a params object, not by the full CertificateSeries.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(12)]			
			public virtual extern void DeleteCertificateSeries([In, MarshalAs(UnmanagedType.Interface)] CertificateSeriesParams pICertificateSeriesParams);
            /// <summary>
            /// Reverse of AddCertificateSeries: a params object in, the full CertificateSeries out.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(13)]			
			[return: MarshalAs(UnmanagedType.Interface)]
			public virtual extern CertificateSeries GetCertificateSeries([In, MarshalAs(UnmanagedType.Interface)] CertificateSeriesParams pICertificateSeriesParams);
            /// <summary>
            /// Returns the collection interface; its coclass above implements IEnumerable, so the
            /// result can be walked with foreach or indexed through Item.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(14)]			
			[return: MarshalAs(UnmanagedType.Interface)]
			public virtual extern CertificateSeriesParamsCollection GetCertificateSeriesList();
		}
		
		/// <summary>
		/// Parameters for the main CertificateSeriesService methods
		/// </summary>
		[Guid("E54D93A9-1FC0-4082-A4B5-4DC93731607A")]		
		public enum CertificateSeriesServiceDataInterfaces
		{
			/// <summary>
			/// These explicit values are what GetDataInterface sends to COM. Renumbering them would
			/// send a different number and so request a different object.
			/// </summary>
			cssCertificateSeries		=0,		
			cssCertificateSeriesParamsCollection		=1,
			cssCertificateSeriesParams		=2,
		}
		
		/// <summary>
		/// This interface defines the methods for all Object XML serialization
		/// </summary>
		[ClassInterface(ClassInterfaceType.None)]
		[TypeLibType(TypeLibTypeFlags.FCanCreate)]
		[Guid("43A684B0-5463-4FD9-9F52-A2E57909EAF2")]
		[System.Runtime.InteropServices.ComImport]
		public class ChangeLogDifferenceParamsClass : ChangeLogDifferenceParams, IChangeLogDifferenceParams
		{
            /// <summary>
            /// A single serializable object. ToXMLFile, ToXMLString and GetXMLSchema use DispIds 1
            /// to 3 here, unlike the collections, where Add takes 2 and the XML members are shifted
            /// to 3 to 5.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(1)]			
			public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(2)]			
			[return: MarshalAs(UnmanagedType.BStr)]
            public virtual extern string ToXMLString();

            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(3)]			
			[return: MarshalAs(UnmanagedType.BStr)]
            public virtual extern string GetXMLSchema();

            /// <summary>
            /// FromXMLFile and FromXMLString at DispIds 4 and 5 read XML back into this object, the
            /// reverse of the two export methods. Only the single-object classes have them; the
            /// collections can only export.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(4)]			
			public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(5)]			
            public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);

		}
		
		/// <summary>
		/// This interface defines the methods for all Collection XML serialization
		/// </summary>
		[ClassInterface(ClassInterfaceType.None)]
		[Guid("45B16468-2569-43A8-A330-D6E7F5275CAD")]
		[System.Runtime.InteropServices.ComImport]
		[TypeLibType(TypeLibTypeFlags.FCanCreate)]
		[DefaultMember("Item")]
		public class ChangeLogDifferencesParamsClass : IChangeLogDifferencesParams,  ChangeLogDifferencesParams, System.Collections.IEnumerable
		{
			/// <summary>
			/// Same enumerator pattern as the other collections: DispId -4 with the
			/// IEnumVARIANT-to-IEnumerator marshaler.
			/// </summary>
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(-4)]
			[TypeLibFunc(TypeLibFuncFlags.FRestricted)]			
			[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
			public virtual extern System.Collections.IEnumerator GetEnumerator();
            /// <summary>
            /// Default member at DispId 0; the VARIANT index is interpreted by the COM collection.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(0)]			
			[return: MarshalAs(UnmanagedType.Interface)]
			public virtual extern ChangeLogDifferenceParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
            /// <summary>
            /// Creates a new ChangeLogDifferenceParams inside the COM collection and returns it.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(2)]			
			[return: MarshalAs(UnmanagedType.Interface)]
			public virtual extern ChangeLogDifferenceParams Add();
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(3)]			
			public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
			[MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(4)]			
			[return: MarshalAs(UnmanagedType.BStr)]
			public virtual extern string ToXMLString();
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(5)]			
			[return: MarshalAs(UnmanagedType.BStr)]
			public virtual extern string GetXMLSchema();
		}
		
		/// <summary>
		/// This interface defines the methods for all Object XML serialization
		/// </summary>
		[ClassInterface(ClassInterfaceType.None)]
		[TypeLibType(TypeLibTypeFlags.FCanCreate)]
		[Guid("7C51D9D4-DDBA-4057-BC03-AEE13B22CD64")]
		[System.Runtime.InteropServices.ComImport]
		public class ChangeLogParamsClass : ChangeLogParams, IChangeLogParams
		{
            /// <summary>
            /// Same five-method XML contract as ChangeLogDifferenceParamsClass, with the same
            /// DispIds 1 to 5.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(1)]			
			public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(2)]			
			[return: MarshalAs(UnmanagedType.BStr)]
            public virtual extern string ToXMLString();

            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(3)]			
			[return: MarshalAs(UnmanagedType.BStr)]
            public virtual extern string GetXMLSchema();

            /// <summary>
            /// Loads this object from XML in the named file; errors from the COM side arrive as
            /// exceptions.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(4)]			
			public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);

            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(5)]			
            public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);

		}
		
		/// <summary>
		/// This interface defines the methods for all Collection XML serialization
		/// </summary>
		[ClassInterface(ClassInterfaceType.None)]
		[TypeLibType(TypeLibTypeFlags.FCanCreate)]
		[Guid("AE08D2F8-6EBB-42BA-9226-FD68AC457294")]
		[System.Runtime.InteropServices.ComImport]
		[DefaultMember("Item")]
		public class ChangeLogsParamsClass : ChangeLogsParams, IChangeLogsParams, System.Collections.IEnumerable
		{
            /// <summary>
            /// Enumerator at DispId -4, so the ChangeLogsParams returned by GetChangeLog can be
            /// walked with foreach.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(-4)]
			[TypeLibFunc(TypeLibFuncFlags.FRestricted)]			
			[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
			public virtual extern System.Collections.IEnumerator GetEnumerator();
            /// <summary>
            /// Default indexer at DispId 0, taking a VARIANT index and returning a ChangeLogParams.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(0)]			
			[return: MarshalAs(UnmanagedType.Interface)]
			public virtual extern ChangeLogParams Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(2)]			
			[return: MarshalAs(UnmanagedType.Interface)]
			public virtual extern ChangeLogParams Add();
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(3)]			
			public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
			[MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(4)]			
			[return: MarshalAs(UnmanagedType.BStr)]
			public virtual extern string ToXMLString();
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(5)]			
			[return: MarshalAs(UnmanagedType.BStr)]
			public virtual extern string GetXMLSchema();
		}
		
		/// <summary>
		/// Change log service: reads change logs and the differences between logged versions
		/// </summary>
		[ClassInterface(ClassInterfaceType.None)]
		[Guid("5751679D-4E34-4E74-B169-03D440F1F9D1")]
		[System.Runtime.InteropServices.ComImport]		
		[TypeLibType(TypeLibTypeFlags.FCanCreate)]
		public class ChangeLogsServiceClass : ChangeLogsService, IChangeLogsService
		{
            /// <summary>
            /// Casting rules as in CertificateSeriesServiceClass: the enum value picks the object,
            /// and the caller casts the IDispatch result.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(1)]
			
			[return: MarshalAs(UnmanagedType.IDispatch)]
			public virtual extern object GetDataInterface([In] ChangeLogsServiceDataInterfaces enumMSDI);
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(2)]			
			[return: MarshalAs(UnmanagedType.IDispatch)]
			public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
            [MethodImpl(MethodImplOptions.InternalCall)]
			
			[DispId(3)]			
			[return: MarshalAs(UnmanagedType.IDispatch)]
			public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
            /// <summary>
            /// Takes a GetChangeLogParams and returns a whole ChangeLogsParams collection, not a
            /// single entry.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(10)]			
			[return: MarshalAs(UnmanagedType.Interface)]
			public virtual extern ChangeLogsParams GetChangeLog([In, MarshalAs(UnmanagedType.Interface)] GetChangeLogParams pIGetChangeLogParams);
            /// <summary>
            /// Takes a ShowDifferenceParams and returns a ChangeLogDifferencesParams collection
            /// whose items are ChangeLogDifferenceParams.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(11)]			
			[return: MarshalAs(UnmanagedType.Interface)]
			public virtual extern ChangeLogDifferencesParams GetChangeLogDifferences([In, MarshalAs(UnmanagedType.Interface)] ShowDifferenceParams pIShowDifferenceParams);
		}

		/// <summary>
		/// Parameters for the main ChangeLogsService methods
		/// </summary>
		[Guid("9B2EABE4-DF55-43AA-AF8B-BE334F8BFCEF")]		
		public enum ChangeLogsServiceDataInterfaces
		{
			/// <summary>
			/// Explicit values sent by ChangeLogsService.GetDataInterface; changing them changes
			/// what COM builds.
			/// </summary>
			clsGetChangeLogParams		=0,		
			clsShowDifferenceParams		=1,
		}
		
		/// <summary>
		/// Each record in 'CHARTOFACCOUNTs' table holds information about certain G/L account
		/// </summary>
		
		[ClassInterface(ClassInterfaceType.None)]
		[Guid("85EBDF2E-252D-4489-9E2F-FE17C36ACE86")]
		[System.Runtime.InteropServices.ComImport]		
		[TypeLibType(TypeLibTypeFlags.FCanCreate)]
		public class ChartOfAccountsClass : ChartOfAccounts, IChartOfAccounts
		{
			/// <summary>
			/// Unlike the service classes, this object carries its own data. Add, Update and Remove
			/// act on it and return an int produced by the COM object.
			/// </summary>
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[DispId(1)]
			public virtual extern int Add();				
			/// <summary>
			/// Takes the account code as a BSTR and returns a bool from the COM lookup instead of a
			/// new object.
			/// </summary>
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[DispId(2)]
			public virtual extern bool GetByKey([MarshalAs(UnmanagedType.BStr)]string AccountCode);				
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[DispId(3)]
			public virtual extern int Update();				
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[DispId(4)]
			public virtual extern int Remove();				
			/// <summary>
			/// In, Out with ref lets the COM side rewrite the file name, and the changed string is
			/// copied back into the caller's variable.
			/// </summary>
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[DispId(5)]
			public virtual extern void SaveXML([In,Out,MarshalAs(UnmanagedType.BStr)]ref string FileName);			
			/// <summary>
			/// DispIds jump from 5 to 41 here; the dispatch numbers must match the COM interface,
			/// not run in sequence.
			/// </summary>
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[DispId(41)]
			[return: MarshalAs(UnmanagedType.BStr)]
			public virtual extern string GetAsXML();					
			/// <summary>
			/// Takes the file name by value, unlike SaveXML, so the caller's string is never
			/// changed.
			/// </summary>
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[DispId(42)]
			public virtual extern void SaveToFile([In, MarshalAs(UnmanagedType.BStr)] string FileName);		}

		/// <summary>
		/// This interface defines the methods for all Object XML serialization.
		/// </summary>
		[ClassInterface(ClassInterfaceType.None)]
		[TypeLibType(TypeLibTypeFlags.FCanCreate)]
		[Guid("5F9B7943-CA8C-482F-A5EB-B412ADB51007")]
		[System.Runtime.InteropServices.ComImport]
		public class CheckLineClass : CheckLine, ICheckLine
		{
			/// <summary>
			/// Same five-method XML contract as the other single parameter objects: export at
			/// DispIds 1 to 3, import at 4 and 5.
			/// </summary>
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1)]			
			public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2)]			
			[return: MarshalAs(UnmanagedType.BStr)]
			public virtual extern string ToXMLString();
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(3)]			
			[return: MarshalAs(UnmanagedType.BStr)]
			public virtual extern string GetXMLSchema();
			/// <summary>
			/// Reads XML from the named file into this object.
			/// </summary>
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(4)]			
			public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(5)]			
			public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
		}


		/// <summary>
		/// This interface defines the methods for all Object XML serialization
		/// </summary>
		[ClassInterface(ClassInterfaceType.None)]
		[TypeLibType(TypeLibTypeFlags.FCanCreate)]
		[Guid("A0324965-FF3F-43FA-BE6B-63DE64C9991F")]
		[System.Runtime.InteropServices.ComImport]
		public class CheckLineParamsClass : CheckLineParams, ICheckLineParams
		{
			/// <summary>
			/// Identical XML contract to CheckLineClass under a different COM class Guid.
			/// </summary>
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1)]			
			public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2)]			
			[return: MarshalAs(UnmanagedType.BStr)]
			public virtual extern string ToXMLString();
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(3)]			
			[return: MarshalAs(UnmanagedType.BStr)]
			public virtual extern string GetXMLSchema();
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(4)]			
			public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
			/// <summary>
			/// Loads the object from an in-memory XML string passed as a BSTR.
			/// </summary>
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(5)]			
			public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
		}

	}
