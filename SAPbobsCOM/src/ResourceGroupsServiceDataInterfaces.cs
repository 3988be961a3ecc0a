/*
 * Selects which kind of data object GetDataInterface on the resource group service builds.
 */
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
    [Guid("FB2ED67C-1DBF-4154-BB9C-7DFE0C6972B0")]
    public enum ResourceGroupsServiceDataInterfaces
    {
        /// <summary>
        /// The members get the implicit values 0, 1 and 2, and COM receives those numbers, so
        /// reordering the members changes the meaning.
        /// </summary>
        rgsdiResourceGroup,
        rgsdiResourceGroupParamsCollection,
        rgsdiResourceGroupParams
    }
}
