/*
 * Names two communication kinds, 0 and 1, and COM callers see only these numbers.
 */
#pragma warning disable 1591
namespace SAPbobsCOM
{
	[System.Runtime.InteropServices.Guid("CA6160BF-4488-4DDB-B174-3D5744232142")]
	public enum VMCommunicationTypeEnum
	{
		vmct_MasterData = 0,
		vmct_Transaction = 1,
	}
}
#pragma warning restore 1591
