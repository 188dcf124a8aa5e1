/*
 * Defines background style values: transparent is 0 and opaque is 1, declared in reverse order.
 */
namespace EvraRia {
	[System.Runtime.InteropServices.GuidAttribute("4FD213D9-3472-11D7-ADFC-0040A70482AC")]
	public enum usrBackStyle {
		
		cbOpaque = 1,
		
		cbTransparent = 0,
	}
}
