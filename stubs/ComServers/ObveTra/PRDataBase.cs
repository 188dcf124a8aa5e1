// Stand-in for ObveTra.PRDataBase, PRRecordSet and PRField (the DAO wrapper of the COM server):
// the callers' SQL runs on the local SQLite database (see Banco) and a record set holds the rows
// it returned.
namespace ComServers
{
    using System;
    using System.Data;
    using System.Runtime.InteropServices;
    using ObveTra;

    [ProgId("ObveTra.PRDataBase"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public partial class PRDataBase : ObveTra.PRDataBase
    {
        private readonly string msArquivo;

        internal PRDataBase(string sArquivo)
        {
            msArquivo = sArquivo;
        }

        public PRDataBase() : this(Banco.Arquivo)
        {
        }

        /// <summary>
        /// Path of the database file.
        /// </summary>
        public string Name
        {
            get { return msArquivo; }
        }

        public ObveTra.PRRecordSet OpenPRRecordSet(string Comando, object Tipo = null, object Opcoes = null, object LockEdit = null)
        {
            return new PRRecordSet(Banco.Consulta(Comando));
        }

        public object OpenRecordSet(string Comando, object Tipo = null, object Opcoes = null, object LockEdit = null)
        {
            return OpenPRRecordSet(Comando, Tipo, Opcoes, LockEdit);
        }
    }

    /// <summary>
    /// The rows of a query, with a current row (EOF past the last).
    /// </summary>
    public partial class PRRecordSet : ObveTra.PRRecordSet
    {
        private DataTable moTabela;
        private int miLinha;

        internal PRRecordSet(DataTable oTabela)
        {
            moTabela = oTabela;
        }

        public bool EOF
        {
            get { return miLinha >= Tabela.Rows.Count; }
        }

        public int RecordCount
        {
            get { return Tabela.Rows.Count; }
        }

        public void MoveFirst()
        {
            miLinha = 0;
        }

        public void MoveNext()
        {
            if (EOF) throw new InvalidOperationException("Não há registro corrente.");
            miLinha++;
        }

        /// <summary>
        /// The field of the current row, by column name (without case) or position.
        /// </summary>
        [System.Runtime.CompilerServices.IndexerName("Fields")]
        public ObveTra.PRField this[object Index]
        {
            get
            {
                if (EOF) throw new InvalidOperationException("Não há registro corrente.");
                DataColumn oColuna = Index is string ? Tabela.Columns[(string)Index] : Tabela.Columns[Convert.ToInt32(Index)];
                if (oColuna == null) throw new ArgumentException("Campo não encontrado no registro: " + Index);
                return new PRField(oColuna.ColumnName, Tabela.Rows[miLinha][oColuna]);
            }
        }

        public void CloseRSet()
        {
            moTabela = null;
        }

        private DataTable Tabela
        {
            get
            {
                if (moTabela == null) throw new InvalidOperationException("O registro já foi fechado.");
                return moTabela;
            }
        }
    }

    public partial class PRField : ObveTra.PRField
    {
        private readonly object moNome;
        private readonly object moValor;

        internal PRField(string sNome, object oValor)
        {
            moNome = sNome;
            moValor = oValor;
        }

        public object Name
        {
            get { return moNome; }
            set { throw Membro.NaoUsado(); }
        }

        public object Value
        {
            get { return moValor; }
            set { throw Membro.NaoUsado(); }
        }
    }
}
