/*
 * Integer codes telling the form preferences service's GetDataInterface which data object to
 * create.
 */
using System;
using System.Runtime.InteropServices;

namespace SAPbobsCOM
{
	[Guid("E3EA66A3-F21F-4E96-9DC1-739B0F13B7F1")]
	public enum FormPreferencesServiceDataInterfaces
	{
		fpsdiColumnsPreferences = 0,
		fpsdiColumnsPreferencesParams = 1
	}
}
