/*
 * Defines whether searching is off (0) or incremental (1), with a COM GUID.
 */
namespace EvraRia {
	[System.Runtime.InteropServices.GuidAttribute("4FD213D8-3472-11D7-ADFC-0040A70482AC")]
	public enum usrAutoSearch {
		
		NoSearch = 0,
		
		IncrementalSearch = 1,
	}
}
