namespace SAPbobsCOM
{
    /// <summary>
    /// The SAP Business One SDK is a collection of Microsoft COM (Component Object Model) objects
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [global::System.Runtime.InteropServices.GuidAttribute("B03EE5C0-48D5-4E20-A33A-FF2DBE5AF478")]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    public class TerritoriesClass : global::SAPbobsCOM.ITerritories, global::SAPbobsCOM.Territories
    {

        /// <summary>
        /// Use the add method to add new records to the database.
        /// </summary>
        /// <returns>Error code</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(6)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int Add();

        /// <summary>
        /// Updates the current object.
        /// </summary>
        /// <returns>Error code.</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(7)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int Update();

        /// <summary>
        /// Removes the current object.
        /// </summary>
        /// <returns>Error code.</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(8)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int Remove();

        /// <summary>
        /// Searches Territory records for the primary key and updates the object.
        /// </summary>
        /// <param name="lID">Primary Key to search 'Territory'</param>
        /// <returns>True if the operation succeed. False if the operation failed.</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(9)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool GetByKey([global::System.Runtime.InteropServices.InAttribute()] int lID);

        /// <summary>
        /// Saves Xml data from the Territory object to a string.
        /// </summary>
        /// <param name="FileName">Returns the output XML string</param>
        [global::System.Runtime.InteropServices.DispIdAttribute(10)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SaveXML([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.OutAttribute()] ref string FileName);

        /// <summary>
        /// Saves XML data form the Territory object to a returned string.
        /// </summary>
        /// <returns>XML data from the Territory object</returns>
        [global::System.Runtime.InteropServices.DispIdAttribute(13)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string GetAsXML();

        /// <summary>
        /// Saves Xml data from the Territory object to a file.
        /// </summary>
        /// <param name="FileName">Output xml file.</param>
        [global::System.Runtime.InteropServices.DispIdAttribute(14)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void SaveToFile([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
    }
}
