// Stand-in for ObveTra.GDD (ProgId ObveTra.GDD): the data dictionary of the host's domain tables,
// here the factory of the objects that reach the local domain database (see GDDtrataBD).
namespace ComServers
{
    using System.Runtime.InteropServices;

    [ProgId("ObveTra.GDD"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public partial class GDD : ObveTra.GDD
    {
        public ObveTra.GDDtrataBD CreateTrataBD()
        {
            return new GDDtrataBD(this);
        }

        public ObveTra.GDDtrataBD CreateNewTrataBD()
        {
            return new GDDtrataBD(this);
        }
    }
}
