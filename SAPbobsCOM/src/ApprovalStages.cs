/*
 * Exposes a COM service for approval stages to .NET callers, plus an enum that selects which data
 * object the service creates. GetDataInterface and its two XML variants hand out the ApprovalStage
 * and ApprovalStageParams objects that the other methods take. AddApprovalStage returns an
 * ApprovalStageParams, the type that GetApprovalStage and RemoveApprovalStage accept.
 * UpdateApprovalStage takes a full ApprovalStage instead. No method has a managed body, so the COM
 * object does all the work.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with ClassInterfaceType.None makes the runtime create the COM object registered
    /// under this GUID. Every extern call is then dispatched to it through the listed interfaces.
    /// </summary>
    [ComImport, Guid("4DEFA778-37C3-4F67-9EF9-2675EEE468F8"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ApprovalStagesServiceClass : IApprovalStagesService, ApprovalStagesService
    {
        /// <summary>
        /// The ApprovalStageParams returned here has the same type as the argument to
        /// GetApprovalStage and RemoveApprovalStage.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ApprovalStageParams AddApprovalStage([In, MarshalAs(UnmanagedType.Interface)] ApprovalStage pApprovalStage);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(12)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ApprovalStage GetApprovalStage([In, MarshalAs(UnmanagedType.Interface)] ApprovalStageParams pIApprovalStageParams);
        /// <summary>
        /// Returns an ApprovalStagesParams collection rather than full stages. Callers fetch a
        /// complete ApprovalStage by passing one of its elements to GetApprovalStage.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern ApprovalStagesParams GetApprovalStageList();
        /// <summary>
        /// The result is a late-bound IDispatch object. Callers must cast it to the type the enum
        /// value names, and a mismatched cast fails at run time.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterface([In] ApprovalStagesServiceDataInterfaces enumMSDI);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetDataInterfaceFromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXMLString);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14)]
        public virtual extern void RemoveApprovalStage([In, MarshalAs(UnmanagedType.Interface)] ApprovalStageParams pIApprovalStageParams);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(13)]
        public virtual extern void UpdateApprovalStage([In, MarshalAs(UnmanagedType.Interface)] ApprovalStage pIApprovalStage);
    }

    /// <summary>
    /// The numbers cross COM as plain integers, so these values must not change. Their order in the
    /// source does not matter.
    /// </summary>
    [Guid("849892DB-B687-4CCA-9AF2-97A9468911A1")]
    public enum ApprovalStagesServiceDataInterfaces
    {
        assdiApprovalStage = 1,
        assdiApprovalStageParams = 0
    }
}
