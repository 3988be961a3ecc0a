/*
 * Numbered protocol codes with edpc_Invalid at zero; the integers cross the COM boundary, so each
 * value must stay as declared.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.InteropServices;
    
    [Guid("09D2BDF1-9509-4AF2-A1F5-80BF62B177A1")]
    public enum ElectronicDocProtocolCodeEnum
    {
        
        edpc_Invalid = 0,
        
        edpc_GEN = 1,
        
        edpc_EET = 2,
        
        edpc_CFDI = 3,
        
        edpc_FPA = 4,
        
        edpc_MTD = 5,
        
        edpc_EWB = 6,
    }
}
