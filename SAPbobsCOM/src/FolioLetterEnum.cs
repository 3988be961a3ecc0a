/*
 * Letter codes that cross COM as the integers 0 to 5 assigned here.
 */
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[Guid("62DE8DE8-AAAF-4BEF-9936-610EFE917C35")]
	public enum FolioLetterEnum
	{
		fLetterA = 0,
		fLetterB = 1,
		fLetterC = 2,
		fLetterE = 3,
		fLetterM = 4,
		fLetterR = 5
	}
}
