/*
 * Exposes a COM service for resource capacity records, following the report-type service's pattern
 * but adding a filtered list call. GetDataInterface and its two XML variants return data objects
 * as IDispatch, which the caller casts. A ResourceCapacity goes into Add and Update, Add returns a
 * ResourceCapacityParams, and Get takes a ResourceCapacityParams to return a ResourceCapacity.
 * GetList takes no argument and GetListWithFilter takes a ResourceCapacityWithFilterParams, and
 * both return a ResourceCapacityParamsCollection whose items are ResourceCapacityParams.
 * ResourceCapacitiesServiceClass is the COM-imported implementation, and the runtime forwards
 * every extern member to the server.
 */
namespace SAPbobsCOM
{
    /// <summary>
    /// This interface is empty, so callers cast a reference of this type to
    /// IResourceCapacitiesService or the class before calling.
    /// </summary>
    public interface ResourceCapacitiesService {
    }

    public interface IResourceCapacitiesService
    {
        /// <summary>
        /// enumMSDI crosses as a 32-bit int, from rcsdiResourceCapacity=0 up to
        /// rcsdiResourceCapacityWithFilterParams=3. The result is an IDispatch typed as object: the
        /// server picks what it wraps from that value, and the caller casts it.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object GetDataInterface([System.Runtime.InteropServices.In] ResourceCapacitiesServiceDataInterfaces enumMSDI);

        /// <summary>
        /// The file and string variants differ only in their input, a path or XML text, each sent
        /// as a BSTR. Both return the same untyped IDispatch as GetDataInterface.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);

        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object GetDataInterfaceFromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXMLString);

        /// <summary>
        /// Parameter and result both use Interface marshaling, so a memberless reference from an
        /// earlier call such as Add can be passed on unchanged.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ResourceCapacity Get([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ResourceCapacityParams pIResourceCapacityParams);

        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ResourceCapacityParams Add([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ResourceCapacity pIResourceCapacity);

        /// <summary>
        /// Update returns void, so a failing HRESULT from the server is the only failure signal,
        /// and it appears as an exception.
        /// </summary>
        void Update([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ResourceCapacity pIResourceCapacity);

        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ResourceCapacityParamsCollection GetList();

        /// <summary>
        /// The filtered call returns the same collection type as GetList, so code that enumerates
        /// results works with either call.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ResourceCapacityParamsCollection GetListWithFilter([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ResourceCapacityWithFilterParams pIResourceCapacityWithFilterParams);
    }

    /// <summary>
    /// Creating this class with new activates the COM class registered under this Guid, and
    /// ClassInterfaceType.None means only the two declared interfaces are exposed.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.Guid("F587BC8D-4F68-4BD9-8AE6-CFADDE1BE7A4"), System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class ResourceCapacitiesServiceClass : IResourceCapacitiesService, ResourceCapacitiesService
    {
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(1)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([System.Runtime.InteropServices.In] ResourceCapacitiesServiceDataInterfaces enumMSDI);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(2)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrFileName);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(3)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrXMLString);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(10)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ResourceCapacity Get([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ResourceCapacityParams pIResourceCapacityParams);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(11)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ResourceCapacityParams Add([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ResourceCapacity pIResourceCapacity);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(12)]
        public virtual extern void Update([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ResourceCapacity pIResourceCapacity);

        /// <summary>
        /// The record operations use DispIds 10, 11, 12, 14 and 15, and the data-interface methods
        /// use 1 to 3. Each number must stay equal to the server's identifier.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(14)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ResourceCapacityParamsCollection GetList();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(15)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern ResourceCapacityParamsCollection GetListWithFilter([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ResourceCapacityWithFilterParams pIResourceCapacityWithFilterParams);
    }
}
