/*
 * Declares a dual COM interface with two calls: Add takes no arguments, and SetCurrentLine takes a
 * 32-bit int by value. Their DispIds 1 and 2 and their declaration order must match the server's
 * type library.
 */
namespace SAPbobsCOM
{
    using System.Runtime.InteropServices;
    
    
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Runtime.InteropServices.TypeLibTypeFlags)((System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable))))]
    [System.Runtime.InteropServices.GuidAttribute("2AC79865-8E0D-42CD-8A97-AA4ADF24B4EE")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface ITranslationsInUserLanguages
    {
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        void Add();
        
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void SetCurrentLine(int LineNum);
    }
}
