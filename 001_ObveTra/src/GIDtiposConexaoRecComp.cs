/*
 * Values run from 0 to 3 in declaration order, so reordering members changes them.
 */
using System;
using System.Runtime.InteropServices;

namespace ObveTra
{
	[Guid("D6CA7F39-11EB-11D7-ADDA-0040A70482AC")]
	public enum GIDtiposConexaoRecComp
	{
		conexaoTELTALIX,
		conexaoClienteRede,
		conexaoServidorRede,
		conexaoSomenteServidor
	}
}
