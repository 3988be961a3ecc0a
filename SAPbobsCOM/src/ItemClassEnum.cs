/*
 * itcService is set to 1, so itcMaterial is 2 and no member has the value 0, which is the default
 * of an unset enum field.
 */
using System;
using System.Runtime.InteropServices;
namespace SAPbobsCOM
{
	[Guid("A424D375-5188-452A-9B11-ADEB311D201B")]
	public enum ItemClassEnum
	{
		itcService = 1,
		itcMaterial
	}
}
