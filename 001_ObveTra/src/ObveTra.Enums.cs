namespace ObveTra
{
    using System;
    using System.Runtime.InteropServices;

    // Enums and the record of the ObveTra library that its interfaces name and no file of the
    // library declares. Each carries only the members some caller uses; where the callers show a
    // value, the member has it.

    /// <summary>
    /// Values as the main window reads them: 0 production, 1 test (development), 2 training
    /// (frmMDIpadrao.AtualizarStatusMdi, the same order as ZALVORO's enAmbienteLogado).
    /// </summary>
    public enum enumAmbiente
    {
        Producao = 0,
        Desenvolvimento = 1,
        Treinamento = 2,
        teltalix = 3,
        /// <summary>
        /// No environment, before the logon sets one.
        /// </summary>
        Nenhum = 4
    }

    public enum enTipoOrgao
    {
        Todos = 0,
        Autuador = 1
    }

    /// <summary>
    /// The local database to open. Callers pass 99, the database of the module (cgeralpra,
    /// CEndereco), by number.
    /// </summary>
    public enum enTipoMDB
    {
    }

    /// <summary>
    /// Field types of a mainframe record; JalsaRia's CTransMainframe keeps PIC_NUM = 0 and
    /// PIC_ALFA = 1 equal to these.
    /// </summary>
    public enum enumTipoCampoMainframe
    {
        PIC_NUM = 0,
        PIC_ALFA = 1
    }

    /// <summary>
    /// Record set types of PRDataBase.OpenPRRecordSet, numbered as the DAO types they stand for
    /// (dbOpenForwardOnly, dbOpenDynamic).
    /// </summary>
    public enum prTipoPRRecordset
    {
        pr_ForwardOnly = 8,
        prRSTypeDynamic = 16
    }

    public enum enumNivelCliente
    {
    }

    public enum enDAOTransaction
    {
    }

    public enum enVeiDominios
    {
    }

    public enum enumTipoGr
    {
    }

    public enum PRtiposArquivos
    {
    }

    public enum prTipoTransGDD
    {
    }

    public enum verWin
    {
    }

    public enum EstiloImpressao
    {
    }

    /// <summary>
    /// One system whose domain tables GDDtrataBD.AtualizaTodasTabelas brings up to date; the array
    /// travels as a SAFEARRAY of records, filled by CAutoModulos.RetornaSistemas.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack = 4)]
    public struct tpSistemasGDD
    {
    }
}
