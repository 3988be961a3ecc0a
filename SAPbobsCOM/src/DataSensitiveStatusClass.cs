/*
 * Declares the status codes of a data-sensitivity check. Also wraps a creatable COM object whose
 * shown members only serialize its state: to and from an XML file, to and from an XML string, and
 * as a schema string. Every method is an extern whose body the runtime supplies by forwarding the
 * call over COM interop.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;

    /// <summary>
    /// Enum members cross COM as plain integers, so each explicit number must match the COM side's
    /// value; renumbering one would make callers read a different status.
    /// </summary>
    [Guid("7EE51F00-90C0-11E8-9EB6-529269FB1459")]
    public enum DataSensitiveStatusEnum
    {
        /// <summary>
        /// Zero is the default value of this enum type, so a field or variable never assigned reads
        /// as dss_FieldNotSentive rather than as dss_Error.
        /// </summary>
        dss_FieldNotSentive = 0,
        dss_DataSubjectNotNaturalPerson = 1,
        dss_DataSubjectIsBlockedOrErased = 2,
        dss_DataIsSensitive = 3,
        dss_Error = 4,
        dss_TransactionIsErased = 5
    }

    [Guid("DB17021C-90C4-11E8-9EB6-529269FB1459"), ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class DataSensitiveStatusClass : IDataSensitiveStatus, DataSensitiveStatus
    {
        // Methods
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        public virtual extern void ToXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        /// <summary>
        /// ToXMLString returns as a string what ToXMLFile writes to a file. The BSTR result is
        /// marshaled back into a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ToXMLString();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetXMLSchema();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        public virtual extern void FromXMLFile([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        public virtual extern void FromXMLString([In, MarshalAs(UnmanagedType.BStr)] string bstrXML);
    }
}
