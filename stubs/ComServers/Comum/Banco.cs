// Stand-in support: the local domain database. The COM servers kept the domain tables in Access
// databases downloaded from the host; here a SQLite file (Mono.Data.Sqlite, shipped with Mono) is
// built from ComServers.Dominios.sql, which ships beside the assembly, and the callers' SQL runs
// on it.
namespace ComServers
{
    using System;
    using System.Collections.Generic;
    using System.Data;
    using System.IO;
    using System.Text.RegularExpressions;
    using Mono.Data.Sqlite;

    internal static class Banco
    {
        internal const string NomeScript = "ComServers.Dominios.sql";
        private static readonly object moTrava = new object();

        /// <summary>
        /// Path of the database file; it is built from the script when missing or older than it.
        /// </summary>
        internal static string Arquivo
        {
            get
            {
                string sArquivo = Path.Combine(CPaths.Caminho(global::ObveTra.GIDpaths.PathBancodeDados, ""), "Dominios.db");
                string sScript = Path.Combine(Configuracao.PastaAssembly, NomeScript);
                lock (moTrava)
                {
                    if (!File.Exists(sArquivo) || File.GetLastWriteTimeUtc(sArquivo) < File.GetLastWriteTimeUtc(sScript))
                    {
                        Constroi(sArquivo, sScript);
                    }
                }
                return sArquivo;
            }
        }

        /// <summary>
        /// Builds the database file again from the script.
        /// </summary>
        internal static void Reconstroi()
        {
            lock (moTrava)
            {
                string sArquivo = Path.Combine(CPaths.Caminho(global::ObveTra.GIDpaths.PathBancodeDados, ""), "Dominios.db");
                Constroi(sArquivo, Path.Combine(Configuracao.PastaAssembly, NomeScript));
            }
        }

        private static void Constroi(string sArquivo, string sScript)
        {
            string sTemp = sArquivo + ".novo";
            if (File.Exists(sTemp)) File.Delete(sTemp);
            using (SqliteConnection oCon = Abre(sTemp))
            using (SqliteTransaction oTrans = oCon.BeginTransaction())
            using (SqliteCommand oCmd = oCon.CreateCommand())
            {
                oCmd.Transaction = oTrans;
                oCmd.CommandText = File.ReadAllText(sScript);
                oCmd.ExecuteNonQuery();
                oTrans.Commit();
            }
            if (File.Exists(sArquivo)) File.Delete(sArquivo);
            File.Move(sTemp, sArquivo);
        }

        private static SqliteConnection Abre(string sArquivo)
        {
            SqliteConnection oCon = new SqliteConnection("Data Source=" + sArquivo + ";Version=3");
            oCon.Open();
            return oCon;
        }

        /// <summary>
        /// Runs a query and returns all its rows. Access SQL is taken as it is, but for the LIKE
        /// wildcards (* and ?), which become SQLite's (% and _). Values go as parameters
        /// (@p0, @p1, ...).
        /// </summary>
        internal static DataTable Consulta(string sSQL, params object[] aValores)
        {
            using (SqliteConnection oCon = Abre(Arquivo))
            using (SqliteCommand oCmd = oCon.CreateCommand())
            {
                oCmd.CommandText = Regex.Replace(sSQL, @"(\blike\s+')([^']*)'", m => m.Groups[1].Value + m.Groups[2].Value.Replace('*', '%').Replace('?', '_') + "'", RegexOptions.IgnoreCase);
                for (int i = 0; i < aValores.Length; i++)
                {
                    oCmd.Parameters.AddWithValue("@p" + i, aValores[i]);
                }
                DataTable oTabela = new DataTable();
                using (SqliteDataReader oLeitor = oCmd.ExecuteReader())
                {
                    oTabela.Load(oLeitor);
                }
                return oTabela;
            }
        }

        /// <summary>
        /// Runs a statement that changes rows (values as parameters @p0, @p1, ...) and returns how
        /// many it changed.
        /// </summary>
        internal static int Executa(string sSQL, params object[] aValores)
        {
            using (SqliteConnection oCon = Abre(Arquivo))
            using (SqliteCommand oCmd = oCon.CreateCommand())
            {
                oCmd.CommandText = sSQL;
                for (int i = 0; i < aValores.Length; i++)
                {
                    oCmd.Parameters.AddWithValue("@p" + i, aValores[i]);
                }
                return oCmd.ExecuteNonQuery();
            }
        }

        /// <summary>
        /// The tables of the database with their row counts.
        /// </summary>
        internal static List<KeyValuePair<string, long>> Tabelas()
        {
            List<KeyValuePair<string, long>> aTabelas = new List<KeyValuePair<string, long>>();
            foreach (DataRow oLinha in Consulta("SELECT name FROM sqlite_master WHERE type = 'table' ORDER BY name").Rows)
            {
                string sNome = (string)oLinha[0];
                aTabelas.Add(new KeyValuePair<string, long>(sNome, Convert.ToInt64(Consulta("SELECT COUNT(*) FROM " + NomeTabela(sNome)).Rows[0][0])));
            }
            return aTabelas;
        }

        /// <summary>
        /// A table name checked to be a plain identifier, to be placed in SQL.
        /// </summary>
        internal static string NomeTabela(string sTabela)
        {
            if (sTabela == null || !Regex.IsMatch(sTabela, "^[A-Za-z_][A-Za-z0-9_]*$"))
            {
                throw new ArgumentException("Nome de tabela de domínio inválido: " + sTabela);
            }
            return sTabela;
        }
    }
}
