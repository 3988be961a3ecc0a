/*
 * Wraps a native SerialNumbers COM object with two extern calls, SetCurrentLine and Add, both
 * executed by the native object.
 */
namespace SAPbobsCOM
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("6BA3F221-1146-4650-AE35-03C139F04C02"), ClassInterface(ClassInterfaceType.None)]
    public class SerialNumbersClass : ISerialNumbers, SerialNumbers
    {
        /// <summary>
        /// The int is passed by value, and no managed range check is done here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern void SetCurrentLine(int LineNum);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern void Add();
    }
}
