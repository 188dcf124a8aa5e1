// Stand-in for ObveTra.PRDataBase, PRRecordSet and PRField: the members of the interop interfaces that no caller of the
// program uses (C# asks for every member of an interface a class implements). Each method and
// property throws; the events are never raised.
namespace ComServers
{
    using System;

    public partial class PRDataBase
    {
        void ObveTra._PRDataBase.Execute(string Comando, object Opcoes) { throw Membro.NaoUsado(); }
        object ObveTra._PRDataBase.RetornaDAODataBase() { throw Membro.NaoUsado(); }
        void ObveTra._PRDataBase.CloseDB() { throw Membro.NaoUsado(); }
        void ObveTra._PRDataBase.ForcarAtualizacaoTabelasNoProximoSQL() { throw Membro.NaoUsado(); }
        bool ObveTra._PRDataBase.BancoAberto { get { throw Membro.NaoUsado(); } }
        int ObveTra._PRDataBase.RecordsAffected { get { throw Membro.NaoUsado(); } }
        bool ObveTra._PRDataBase.VerificarTabelasNoGDD { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        string ObveTra._PRDataBase.UltimaMsgAviso { get { throw Membro.NaoUsado(); } }
    }

    public partial class PRRecordSet
    {
        void ObveTra._PRRecordSet.Edit() { throw Membro.NaoUsado(); }
        void ObveTra._PRRecordSet.Delete() { throw Membro.NaoUsado(); }
        void ObveTra._PRRecordSet.Update() { throw Membro.NaoUsado(); }
        void ObveTra._PRRecordSet.CancelUpdate() { throw Membro.NaoUsado(); }
        void ObveTra._PRRecordSet.MoveLast() { throw Membro.NaoUsado(); }
        void ObveTra._PRRecordSet.MovePrevious() { throw Membro.NaoUsado(); }
        void ObveTra._PRRecordSet.FindFirst(string sCriterio) { throw Membro.NaoUsado(); }
        void ObveTra._PRRecordSet.FindLast(string sCriterio) { throw Membro.NaoUsado(); }
        void ObveTra._PRRecordSet.FindNext(string sCriterio) { throw Membro.NaoUsado(); }
        void ObveTra._PRRecordSet.FindPrevious(string sCriterio) { throw Membro.NaoUsado(); }
        void ObveTra._PRRecordSet.AddNew() { throw Membro.NaoUsado(); }
    }

    public partial class PRField
    {
        void ObveTra._PRField.AppendChunk(ref object Origem) { throw Membro.NaoUsado(); }
        object ObveTra._PRField.GetChunk(ref int offSet, ref int Bytes) { throw Membro.NaoUsado(); }
        int ObveTra._PRField.FieldSize { get { throw Membro.NaoUsado(); } }
    }
}
