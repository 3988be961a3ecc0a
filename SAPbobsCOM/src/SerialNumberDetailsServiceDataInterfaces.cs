/*
 * Values taken by SerialNumberDetailsServiceClass.GetDataInterface, numbered 0 and 1 implicitly.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("99F79975-6D5F-4FA3-917B-351CAC7B7738")]
    public enum SerialNumberDetailsServiceDataInterfaces
    {
        sndsSerialNumberDetail,
        sndsSerialNumberDetailParams
    }
}
