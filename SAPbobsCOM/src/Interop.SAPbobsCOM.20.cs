/*
 * Exposes native COM classes to .NET code. Each class carries a COM class GUID and has no managed
 * bodies: every method is extern with InternalCall and Runtime code type, so `new` creates the
 * native object and each call is forwarded to it through the interfaces the class lists. Strings
 * cross as BSTRs and object arguments as COM interface pointers. SeriesServiceClass returns
 * untyped IDispatch objects from GetDataInterface and its two XML variants. Six classes share the
 * same five XML methods under dispatch ids 1 to 5, while the two service call line classes expose
 * SetCurrentLine, Add and Delete instead.
 */
namespace SAPbobsCOM
{
    using System.Security;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid is the class id used when the class is created with `new`, so changing it makes
    /// construction look up a different or absent COM class. With ClassInterface None, callers
    /// reach the object only through ISeriesParams and SeriesParams, never through a generated
    /// class interface.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("BFFCB767-876B-4A47-BB72-7B8ECAD30228"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class SeriesParamsClass : ISeriesParams, SeriesParams
    {
        /// <summary>
        /// Dispatch ids 1 to 5 must match the native object's dispatch table, because late-bound
        /// callers resolve members by these numbers; swapping two would route a call to the wrong
        /// member. None of the methods here is marked PreserveSig, so a failing HRESULT surfaces as
        /// an exception rather than a return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        /// <summary>
        /// The marshaler turns the BSTR returned by the native side into a managed string and frees
        /// the BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// bstrFileName is an input-only BSTR, so nothing the native side writes to it flows back
        /// to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// Unlike the other classes, this one takes and returns other COM objects, and each object
    /// argument crosses as a pointer to its declared interface.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("6140412B-302D-4CC8-9B65-4D554892B2FF")]
    public class SeriesServiceClass : ISeriesService, SeriesService
    {
        /// <summary>
        /// The result is marshaled as IDispatch and typed object here, so the caller casts it to
        /// the interface it needs. The argument is a SeriesServiceDataInterfaces value, whose
        /// member names match the parameter types the later methods take, such as SeriesParams and
        /// DocumentTypeParams.
        /// </summary>
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In] SeriesServiceDataInterfaces enumMSDI);
        /// <summary>
        /// This method and GetDataInterfaceFromXMLString also return untyped IDispatch objects,
        /// built from a file name or an XML string passed as a BSTR.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)][return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        /// <summary>
        /// Dispatch ids jump from 3 to 10 here; they are fixed numbers and need not be contiguous.
        /// AddSeries takes a Series and returns a SeriesParams, the same type that RemoveSeries,
        /// GetSeries and GetDefaultElectronicSeries later accept.
        /// </summary>
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SeriesParams AddSeries([In, MarshalAs(UnmanagedType.Interface)] Series pISeries);
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RemoveSeries([In, MarshalAs(UnmanagedType.Interface)] SeriesParams pISeriesParam);
        /// <summary>
        /// AttachSeriesToDocument, UnattachSeriesFromDocument, SetDefaultSeriesForAllUsers and
        /// SetDefaultSeriesForCurrentUser all take DocumentSeriesParams; only
        /// SetDefaultSeriesForUser takes DocumentSeriesUserParams.
        /// </summary>
        [DispId(12), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AttachSeriesToDocument([In, MarshalAs(UnmanagedType.Interface)] DocumentSeriesParams pIDocumentSeriesParams);
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void UnattachSeriesFromDocument([In, MarshalAs(UnmanagedType.Interface)] DocumentSeriesParams pIDocumentSeriesParams);
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetDefaultSeriesForAllUsers([In, MarshalAs(UnmanagedType.Interface)] DocumentSeriesParams pIDocumentSeriesParams);
        [DispId(15), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetDefaultSeriesForCurrentUser([In, MarshalAs(UnmanagedType.Interface)] DocumentSeriesParams pIDocumentSeriesParams);
        /// <summary>
        /// 0x10 is 16, so the ids keep counting after 15. Switching between hex and decimal
        /// notation does not change the values.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10)]
        public virtual extern void SetDefaultSeriesForUser([In, MarshalAs(UnmanagedType.Interface)] DocumentSeriesUserParams pIDocumentSeriesUserParams);
        [DispId(0x11), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void UpdateSeries([In, MarshalAs(UnmanagedType.Interface)] Series pISeries);
        /// <summary>
        /// GetDefaultSeries returns one Series for a DocumentTypeParams, while GetDocumentSeries
        /// below returns a SeriesCollection for the same argument type.
        /// </summary>
        [DispId(0x12), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Series GetDefaultSeries([In, MarshalAs(UnmanagedType.Interface)] DocumentTypeParams pIDocumentTypeParams);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x13)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SeriesCollection GetDocumentSeries([In, MarshalAs(UnmanagedType.Interface)] DocumentTypeParams pIDocumentTypeParams);
        /// <summary>
        /// DispId 20 is decimal and equals 0x14, the slot between 0x13 above and 0x15 below. The
        /// run from 10 to 0x1c (28) therefore has no gap.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(20)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Series GetSeries([In, MarshalAs(UnmanagedType.Interface)] SeriesParams pSeriesParams);
        /// <summary>
        /// GetDocumentChangedMenuName returns a DocumentChangeMenuName for a DocumentTypeParams,
        /// and ChangeDocumentMenuName takes that same type back.
        /// </summary>
        [DispId(0x15), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern DocumentChangeMenuName GetDocumentChangedMenuName([In, MarshalAs(UnmanagedType.Interface)] DocumentTypeParams pIDocumentTypeParams);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x16)]
        public virtual extern void ChangeDocumentMenuName([In, MarshalAs(UnmanagedType.Interface)] DocumentChangeMenuName pIDocumentChangeMenuName);
        /// <summary>
        /// The electronic series calls follow the plain series ones: AddElectronicSeries returns an
        /// ElectronicSeriesParams, which GetElectronicSeries and RemoveElectronicSeries accept.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x17)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ElectronicSeries GetElectronicSeries([In, MarshalAs(UnmanagedType.Interface)] ElectronicSeriesParams pElectronicSeriesParams);
        [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ElectronicSeriesParams AddElectronicSeries([In, MarshalAs(UnmanagedType.Interface)] ElectronicSeries pIElectronicSeries);
        [DispId(0x19), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RemoveElectronicSeries([In, MarshalAs(UnmanagedType.Interface)] ElectronicSeriesParams pIElectronicSeriesParam);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1a)]
        public virtual extern void UpdateElectronicSeries([In, MarshalAs(UnmanagedType.Interface)] ElectronicSeries pIElectronicSeries);
        /// <summary>
        /// GetDefaultElectronicSeries is keyed by a plain SeriesParams, while
        /// SetDefaultElectronicSeries takes a separate DefaultElectronicSeriesParams.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1b)][return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ElectronicSeriesParams GetDefaultElectronicSeries([In, MarshalAs(UnmanagedType.Interface)] SeriesParams pISeriesParams);
        [DispId(0x1c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetDefaultElectronicSeries([In, MarshalAs(UnmanagedType.Interface)] DefaultElectronicSeriesParams pIDefaultElectronicSeriesParams);
    }

    /// <summary>
    /// Enum values cross the COM boundary as plain integers, so the native side reads them by
    /// number and not by name.
    /// </summary>
    [Guid("0FDED509-152A-4194-B34A-1A64467DDF7B")]
    public enum SeriesServiceDataInterfaces
    {
        /// <summary>
        /// Values are explicit and run from 0 to 10 without gaps. Renumbering a member or inserting
        /// one would make GetDataInterface receive a different number for the same name.
        /// </summary>
        ssdiSeries = 0,
        ssdiSeriesCollection = 1,
        ssdiSeriesParams = 2,
        ssdiDocumentSeriesParams = 3,
        ssdiDocumentSeriesUserParams = 4,
        ssdiDocumentTypeParams = 5,
        ssdiDocumentChangeMenuName = 6,
        /// <summary>
        /// Members 7 to 9, together with 10, name the electronic series types used by the
        /// ElectronicSeries methods of SeriesServiceClass.
        /// </summary>
        ssdiElectronicSeries = 7,
        ssdiElectronicSeriesCollection = 8,
        ssdiElectronicSeriesParams = 9,
        ssdiDefaultElectronicSeriesParams = 10
    }

    /// <summary>
    /// This class exposes only the five XML methods, under the same dispatch ids as
    /// SeriesParamsClass. The attributes on each member appear in a different order, which has no
    /// effect.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("3AF0A645-71B7-4823-82BB-40795825CFF2"), ClassInterface(ClassInterfaceType.None)]
    public class ServiceAppReportClass : IServiceAppReport, ServiceAppReport
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// It has the same five XML members with ids 1 to 5, reached through IServiceAppReportContent
    /// and ServiceAppReportContent.
    /// </summary>
    [ComImport, Guid("AB25CB5C-46C8-42F8-ABFF-3595D6241E75"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class ServiceAppReportContentClass : IServiceAppReportContent, ServiceAppReportContent
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// It has the same five XML members again, reached through IServiceAppReportParams and
    /// ServiceAppReportParams.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("DA95E74C-FEEC-488B-BE53-BAA5A4F3130C"), ClassInterface(ClassInterfaceType.None)]
    public class ServiceAppReportParamsClass : IServiceAppReportParams, ServiceAppReportParams
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        /// <summary>
        /// Putting the return MarshalAs before DispId changes nothing, because attribute order is
        /// not significant.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)][DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string GetXMLSchema();
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// This class has no XML methods, and its three members use dispatch ids 3, 4 and 7.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("0ED9BFD6-A5ED-40D2-8645-BE4ED8AC9CE5")]
    public class ServiceCallActivitiesClass : IServiceCallActivities, ServiceCallActivities
    {
        /// <summary>
        /// LineNum is a plain int passed by value, so it needs no MarshalAs.
        /// </summary>
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetCurrentLine(int LineNum);
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Add();
        /// <summary>
        /// Add and Delete take no arguments and return nothing, so a failure can only show up as an
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        public virtual extern void Delete();
    }

    /// <summary>
    /// This class has the same three member names as ServiceCallActivitiesClass, but its Delete
    /// sits at dispatch id 12 rather than 7. Ids cannot be copied from one class to the other.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("692B8669-26B5-4D4F-A768-F92576E3EF85")]
    public class ServiceCallInventoryExpensesClass : IServiceCallInventoryExpenses, ServiceCallInventoryExpenses
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        public virtual extern void SetCurrentLine(int LineNum);
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Add();
        [DispId(12), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Delete();
    }

    /// <summary>
    /// This class goes back to the five-method XML shape with ids 1 to 5.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("AC388829-78AF-4297-973E-CC26057B737D")]
    public class ServiceCallOriginClass : IServiceCallOrigin, ServiceCallOrigin
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }

    /// <summary>
    /// It mirrors ServiceCallOriginClass member for member, through IServiceCallOriginParams and
    /// ServiceCallOriginParams.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("0A65D039-CEA5-4AA4-8F48-F5D6DA35737A"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ServiceCallOriginParamsClass : IServiceCallOriginParams, ServiceCallOriginParams
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        /// <summary>
        /// FromXMLString takes the XML text itself as a BSTR, whereas FromXMLFile takes a path.
        /// </summary>
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
