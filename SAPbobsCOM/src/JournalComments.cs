/*
 * Declares a COM-imported line wrapper whose extern methods have no managed body. The runtime
 * routes each call to the underlying COM object, and the DispId on each member decides which COM
 * entry that call reaches.
 */
namespace SAPbobsCOM {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    #pragma warning disable 1591

    #region MaterialRevaluation_linesClass
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("64572B16-A58D-40D4-B869-10787D0A8EE2")]
    [ComImport()]
    public class MaterialRevaluation_linesClass : IMaterialRevaluation_lines, MaterialRevaluation_lines
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void Add();
        /// <summary>
        /// The line number crosses to COM as a plain int and is not checked here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(9)]
        public virtual extern void SetCurrentLine(int LineNum);
    }
    #endregion
}
