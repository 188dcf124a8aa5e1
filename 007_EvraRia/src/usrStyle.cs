/*
 * Defines combo style values, with DropdownCombo as 0 and DropdownList as 1.
 */
namespace EvraRia {
	[System.Runtime.InteropServices.GuidAttribute("4FD213DC-3472-11D7-ADFC-0040A70482AC")]
	public enum usrStyle {
		
		DropdownCombo = 0,
		
		DropdownList = 1,
	}
}
