namespace MilaLia.Core.Shared
{
    /// <summary>
    /// The suite's applications, as the parts name them.
    /// </summary>
    public enum AppItem
    {
        SISTEMA,
        Basico,
        Inovar_Basico,
        InovarSIGE10,
        PESSOAL,
        REP,
        REPConsulta,
        REPConfiguracao,
        RFO,
        RFOConsulta,
        SGQ,
        SST,
        Valor2
    }
}
