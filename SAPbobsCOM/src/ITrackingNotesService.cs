/*
 * Gives managed code the operations of a COM service for tracking notes. A caller gets a data
 * object from GetDataInterface, or builds one from an XML file or string, then passes a
 * TrackingNote to Add or Update. The TrackingNoteParams that Add returns, or one taken from the
 * collection that GetList returns, is the argument type that Get and Delete expect. All objects
 * cross the boundary as COM interface pointers.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;
    
    
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Runtime.InteropServices.TypeLibTypeFlags)((System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable))))]
    [System.Runtime.InteropServices.GuidAttribute("69C3A5ED-AC20-4122-9748-CB1A29A7300E")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface ITrackingNotesService
    {
        /// <summary>
        /// The result comes back as a late-bound IDispatch typed as object; the caller must cast it
        /// to the interface that fits the enum value, and casting to an interface the object does
        /// not support throws InvalidCastException.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.IDispatch)]
        object GetDataInterface([System.Runtime.InteropServices.In()] TrackingNotesServiceDataInterfaces enumMSDI);
        
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.IDispatch)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        object GetDataInterfaceFromXMLFile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.IDispatch)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        object GetDataInterfaceFromXMLString([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        
        /// <summary>
        /// DispIds jump from 3 to 10 here; late-bound callers resolve members by these fixed
        /// numbers, so they must stay exactly as the type library defines them.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        TrackingNoteParams Add([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)] TrackingNote pITrackingNote);
        
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        void Update([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)] TrackingNote pITrackingNote);
        
        /// <summary>
        /// Delete and Get take only the params object, while Update needs the full TrackingNote.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        void Delete([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)] TrackingNoteParams pITrackingNoteParams);
        
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        TrackingNote Get([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)] TrackingNoteParams pITrackingNoteParams);
        
        [return: System.Runtime.InteropServices.MarshalAs(UnmanagedType.Interface)]
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        TrackingNoteParamsCollection GetList();
    }
}
