using System;
using System.Runtime.InteropServices;

namespace ObveTra
{
	/// <summary>
	/// Numbering has gaps. Members from PathComumTELTALIX onward count up from 20, so inserting a
	/// member would shift every value after it.
	/// </summary>
	[Guid("D6CA7F38-11EB-11D7-ADDA-0040A70482AC")]
	public enum GIDpaths
	{
		PathModulo,
		PathSystem,
		PathWindows,
		PathComum,
		/// <summary>
		/// The explicit 10 makes later members such as pathtemp, pinned at 99, independent of how
		/// many members come before it.
		/// </summary>
		PathMenuIniciar = 10,
		PathComumTELTALIX = 20,
		PathComumDivisao1,
		PathComumDivisao4,
		PathTempGVP,
		PATHCOMPART,
		PathRelatorios,
		PathBancodeDados,
		PathAjuda,
		PathComponentes,
		pathtemp = 99,
		/// <summary>
		/// Names JalsaRia reads the paths by: a module's folder, the shared components' folder and
		/// the folder of an application (by its code name) are the same paths as PathModulo and
		/// PathComponentes.
		/// </summary>
		gidModulo = PathModulo,
		gidComponentesCompartilhados = PathComponentes,
		hcmAppDesigner = PathModulo
	}
}
