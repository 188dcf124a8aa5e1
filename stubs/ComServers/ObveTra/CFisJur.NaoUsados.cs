// Stand-in for ObveTra.CFisJur: the members of the interop interfaces that no caller of the
// program uses (C# asks for every member of an interface a class implements). Each method and
// property throws; the events are never raised.
namespace ComServers
{
    using System;

    public partial class CFisJur
    {
        string ObveTra._CFisJur.DescrFisJur(object iCodigo, ref bool bOficio) { throw Membro.NaoUsado(); }
        string ObveTra._CFisJur.DescrOrgaoProfissional(object iCodigo) { throw Membro.NaoUsado(); }
        string ObveTra._CFisJur.TipoIdentidade(object Codigo) { throw Membro.NaoUsado(); }
        string ObveTra._CFisJur.FormataIdentidade(object Tipo, object Nro, object Orgao, object Uf) { throw Membro.NaoUsado(); }
        bool ObveTra._CFisJur.ValidaCNPJ(object CNPJ) { throw Membro.NaoUsado(); }
        bool ObveTra._CFisJur.ValidaCPF(object CPF) { throw Membro.NaoUsado(); }
        bool ObveTra._CFisJur.ValidaCiRS(object NroIdentidade) { throw Membro.NaoUsado(); }
        bool ObveTra._CFisJur.ValidaCNH(string sNro, bool bModNovo) { throw Membro.NaoUsado(); }
    }
}
