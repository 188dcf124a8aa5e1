/*
 * Defines the two ucT1 style values, Digitação as 0 and Tradicional as 1, with a COM GUID.
 */
namespace EvraRia {
	[System.Runtime.InteropServices.GuidAttribute("4FD213F7-3472-11D7-ADFC-0040A70482AC")]
	public enum ucT1_Estilo {
		
		ucT1_Digitação = 0,
		
		ucT1_Tradicional = 1,
	}
}
