/*
 * Defines mouse pointer values. 0 through 15 are consecutive, but cbCustom jumps to 99, so any
 * range check must treat 99 separately.
 */
namespace EvraRia {
	[System.Runtime.InteropServices.GuidAttribute("4FD213DB-3472-11D7-ADFC-0040A70482AC")]
	public enum usrMousePointer {
		
		cbDefault = 0,
		
		cbArrow = 1,
		
		cbCross = 2,
		
		cbIBeam = 3,
		
		cbIcon = 4,
		
		cbSize = 5,
		
		cbSizeNESW = 6,
		
		cbSizeNS = 7,
		
		cbSizeNWSE = 8,
		
		cbSizeWE = 9,
		
		cbUpArrow = 10,
		
		cbHourglass = 11,
		
		cbNoDrop = 12,
		
		cbArrowAndHourglass = 13,
		
		cbArrowAndQuestion = 14,
		
		cbSizeAll = 15,
		
		cbCustom = 99,
	}
}
