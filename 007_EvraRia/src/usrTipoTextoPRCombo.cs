/*
 * Defines text type values for a combo: cbNumerico is 1 and cbAlfanumerico is 6, which are not
 * consecutive.
 */
namespace EvraRia {
	[System.Runtime.InteropServices.GuidAttribute("FFB8B897-48F2-11D7-AE0B-0040A70482AC")]
	public enum usrTipoTextoPRCombo {
		
		cbNumerico = 1,
		
		cbAlfanumerico = 6,
	}
}
