namespace MilaLia.Core.Shared
{
    /// <summary>
    /// The suite's databases, as the parts name them. Each one's connection string is set with
    /// SQL.SetConnectionString or read from the config file's connection string of the same name.
    /// </summary>
    public enum BdItem
    {
        AlunosRegular,
        Basico,
        BDAlunos,
        BDIdentidade,
        CAF,
        Caracterizacao,
        Cl,
        DALIDENT,
        Eb,
        Efa,
        Ep,
        FilesDB,
        FModulares,
        Galmelio,
        GestaoEvolutivo,
        I9,
        Ident,
        Ies,
        Imagens,
        Inovar,
        Inovar54,
        InovarOnLine,
        Local,
        MilaLia,
        Misi,
        OPT,
        Pessoal,
        PostgreST,
        Profissional,
        ProfissionalGestao,
        Recorrente,
        Regular,
        Sage,
        Sase,
        SQLite,
        Utils,
        Valor1,
        Valor2,
        Valor3,
        Valor4,
        Valor5,
        Valor6,
        Valor9,
        Valor10,
        Valor11,
        Valor14,
        XMais
    }
}
