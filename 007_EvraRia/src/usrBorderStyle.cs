/*
 * Defines border style values: no border is 0 and a fixed single border is 1.
 */
namespace EvraRia {
	[System.Runtime.InteropServices.GuidAttribute("4FD213DA-3472-11D7-ADFC-0040A70482AC")]
	public enum usrBorderStyle {
		
		cbNone = 0,
		
		cbFixedSingle = 1,
	}
}
