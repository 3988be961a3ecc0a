/*
 * Declares .NET classes and enums that map onto COM types in a type library, so managed code can
 * create these objects and call them as if they were ordinary classes. Each class is a ComImport
 * shell: its extern methods have no managed body, and the runtime forwards every call to the COM
 * object, converting strings to BSTRs and objects to VARIANTs as the attributes say. The
 * single-object classes share one set of five XML members with DispIds 1 to 5. The collection
 * classes add an enumerator, a default Item indexer, Add and, in three of them, Remove. The enums
 * supply the integer codes passed across the COM boundary.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Collections;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport plus this Guid means that creating this class with new creates the COM coclass
    /// with that CLSID; FCanCreate marks it as creatable, and ClassInterface None stops the runtime
    /// from generating an extra class interface.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("9028E41B-53F3-4D7F-8A0E-FFD5F9923664"), ClassInterface(ClassInterfaceType.None)]
    public class CallMessageClass : ICallMessage, CallMessage
    {
        /// <summary>
        /// InternalCall on an extern method with no body means the runtime routes the call to the
        /// COM object; DispId 1 must match the dispatch ID the type library gives this member, or
        /// late-bound callers reach a different member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        /// <summary>
        /// The BSTR returned by the COM side is converted to a managed string by the marshaller, so
        /// callers never free the native string themselves.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// The file name crosses as an input-only BSTR; what is read from it and how failures are
        /// reported is decided by the COM object, and a COM failure HRESULT reaches .NET callers as
        /// an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    /// <summary>
    /// The Guid ties this enum to its type library counterpart; members take implicit values from
    /// zero, so cmsUnread is 0 and cmsRead is 1.
    /// </summary>
    [Guid("9EDB5766-7E48-403A-ABF9-227F0DB36E61")]
    public enum CallMessageStatusEnum
    {
        /// <summary>
        /// Reordering or inserting members here changes the integers sent to and read from COM, so
        /// existing stored or exchanged values would map to different names.
        /// </summary>
        cmsUnread,
        cmsRead
    }
    /// <summary>
    /// Implicit numbering gives cmtInformation 0, cmtWarning 1 and cmtError 2; these numbers, not
    /// the names, are what cross the interop boundary.
    /// </summary>
    [Guid("21ECA192-D3E7-4402-B764-72FE109EAA5F")]
    public enum CallMessageTypeEnum
    {
        cmtInformation,
        cmtWarning,
        cmtError
    }
    /// <summary>
    /// DefaultMember Item lets languages that support default members, and late-bound callers,
    /// index the collection without naming Item; IEnumerable is what allows foreach over it.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("914845C0-9411-4A9C-9D0D-DC85177ACFA9"), DefaultMember("Item")]
    public class CallMessagesClass : ICallMessages, CallMessages, IEnumerable
    {
        /// <summary>
        /// DispId -4 is the standard COM dispatch ID for the new-enum member; the custom marshaller
        /// wraps the COM IEnumVARIANT as an IEnumerator, and FRestricted hides the member from type
        /// library browsers and scripting callers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
        /// <summary>
        /// DispId 0 makes this the default value member; the index is marshalled as a VARIANT, so
        /// an integer or another key type can be passed, and the COM object decides how to
        /// interpret it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CallMessage Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        /// <summary>
        /// Add takes no arguments and returns the element as a COM interface pointer wrapped in a
        /// runtime callable wrapper; unlike CallMessagesClass, the other three collections in this
        /// file also declare Remove.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CallMessage Add();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
    }
    /// <summary>
    /// Implicit values give catUser 0 and catEmployee 1.
    /// </summary>
    [Guid("6C39DC1C-F1F8-4446-AF4D-82E849FFD3FA")]
    public enum CampaignAssignToEnum
    {
        catUser,
        catEmployee
    }
    /// <summary>
    /// Same creatable COM shell pattern as CallMessageClass, with its own CLSID; the five XML
    /// members keep DispIds 1 to 5 in the same order.
    /// </summary>
    [ComImport, Guid("E41626ED-6A4E-4C2A-8E60-7010C443F3F9"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class CampaignBusinessPartnerClass : ICampaignBusinessPartner, CampaignBusinessPartner
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    /// <summary>
    /// The attribute order differs from the other collections, but attribute order has no effect;
    /// the member set and DispIds match CampaignItemsClass and CampaignPartnersClass.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("F9528D0C-E227-4693-B99E-E481C2B90BB7"), DefaultMember("Item"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class CampaignBusinessPartnersClass : ICampaignBusinessPartners, CampaignBusinessPartners, IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CampaignBusinessPartner Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CampaignBusinessPartner Add();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Remove uses DispId 6 and takes the same VARIANT index shape as Item, so any key accepted
        /// by Item can be passed here in the same form.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        public virtual extern void Remove([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
    }
    /// <summary>
    /// Single-object shell with its own CLSID; the DispIds of its five XML members repeat those of
    /// the other single-object classes, which is valid because dispatch IDs are scoped to each
    /// interface.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("7918DE8E-296C-4D36-9BB5-AE66DC9A466D")]
    public class CampaignClass : ICampaign, Campaign
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    /// <summary>
    /// Another creatable COM shell; every member is an extern that forwards to the coclass named by
    /// this Guid.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("66F66F95-FC79-49B3-8B71-F80CFC73EAD0"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class CampaignItemClass : ICampaignItem, CampaignItem
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    /// <summary>
    /// Implicit values give citItems 0, citLabel 1 and citTravel 2; adding a member anywhere but
    /// the end shifts the later codes.
    /// </summary>
    [Guid("22349874-A998-4197-8050-1896283429B6")]
    public enum CampaignItemTypeEnum
    {
        citItems,
        citLabel,
        citTravel
    }
    /// <summary>
    /// Collection shell for CampaignItem elements; DispId 1 is absent here, as in the other
    /// collections, so the numbers run 0, then 2 to 6, with -4 for the enumerator.
    /// </summary>
    [ComImport, Guid("DCC7C980-6F3B-4823-872C-5DAD0BBA3A42"), DefaultMember("Item"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class CampaignItemsClass : ICampaignItems, CampaignItems, IEnumerable
    {
        /// <summary>
        /// The marshaller type is resolved by its full assembly-qualified name at run time, so that
        /// assembly must be loadable for enumeration and foreach to work.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CampaignItem Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CampaignItem Add();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Removing through a VARIANT index leaves earlier wrappers returned by Item in the hands
        /// of callers; their lifetime is governed by COM reference counting and release of the
        /// runtime callable wrapper.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        public virtual extern void Remove([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
    }
    /// <summary>
    /// Creatable shell with the shared five-member XML surface at DispIds 1 to 5; no collection or
    /// indexer is declared on it.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("E04751E5-F944-4A94-B580-320744878FDA")]
    public class CampaignParamsClass : ICampaignParams, CampaignParams
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    /// <summary>
    /// Element type returned by CampaignPartnersClass.Item and Add; it can also be created directly
    /// because of FCanCreate.
    /// </summary>
    [ComImport, Guid("2167C74B-B692-4B1C-AE1E-721CA61EA8A1"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class CampaignPartnerClass : ICampaignPartner, CampaignPartner
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
    /// <summary>
    /// Collection shell for CampaignPartner elements, following the same member and DispId layout
    /// as CampaignBusinessPartnersClass.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("91155E58-DB6A-4817-ABA0-657B09C05471"), TypeLibType(TypeLibTypeFlags.FCanCreate), DefaultMember("Item")]
    public class CampaignPartnersClass : ICampaignPartners, CampaignPartners, IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
        /// <summary>
        /// The return is marshalled as an interface pointer, so the result can be used through the
        /// CampaignPartner type without casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CampaignPartner Item([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CampaignPartner Add();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        /// <summary>
        /// Remove is the last member and keeps DispId 6, matching the other two collections that
        /// declare it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        public virtual extern void Remove([In, MarshalAs(UnmanagedType.Struct)] object vtIndex);
    }
}
