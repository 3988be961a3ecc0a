/*
 * Values taken by SensitiveDataAccessServiceClass.GetDataInterface; implicit numbering gives 0 and
 * 1.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("C352A4F4-428F-4967-A2B7-5E70A40E513E")]
    public enum SensitiveDataAccessServiceDataInterfaces
    {
        sdasSensitiveDataAccess,
        sdasDataSensitiveStatus
    }
}
