/*
 * Declares a COM-imported coclass whose methods have no managed body; the runtime forwards each
 * call to the native object created from the class GUID. The GetDataInterface variants return
 * late-bound objects that the caller must cast. A Section passed to AddSection yields the
 * SectionParams type that GetSection and DeleteSection take, and GetSectionList returns a
 * SectionsParams.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("09BAC4F7-AA34-4417-8C7F-7451098A4D5D")]
    public class SectionsServiceClass : ISectionsService, SectionsService
    {
        /// <summary>
        /// The result is marshalled as IDispatch and typed as object, so the caller must cast it to
        /// a concrete interface before use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In] SectionsServiceDataInterfaces enumMSDI);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        /// <summary>
        /// The argument and result are COM interface pointers rather than IDispatch, so no cast is
        /// needed on the returned SectionParams.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SectionParams AddSection([In, MarshalAs(UnmanagedType.Interface)] Section pISection);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
        public virtual extern void DeleteSection([In, MarshalAs(UnmanagedType.Interface)] SectionParams pISectionParams);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Section GetSection([In, MarshalAs(UnmanagedType.Interface)] SectionParams pISectionParams);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(14)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern SectionsParams GetSectionList();
        /// <summary>
        /// Dispatch identifiers come from the type library, not from declaration order: this member
        /// is 11 although it is declared last.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        public virtual extern void UpdateSection([In, MarshalAs(UnmanagedType.Interface)] Section pISection);
    }
}
