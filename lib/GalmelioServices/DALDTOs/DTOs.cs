namespace GalmelioServices.DALDTOs
{
    public class DTOCursos
    {
        public int PK_Curso { get; set; }
        public string Nome { get; set; }
    }

    /// <summary>A module of a vocational course's matrix row (C_MatrizModuloVocacional).</summary>
    public class DTOModulo
    {
        public int Pk_MatrizModuloVocacional { get; set; }
        public int Fk_MatrizCurricular { get; set; }
        public string Nome { get; set; }
    }
}

namespace GalmelioServices
{
    /// <summary>The teaching types a level (C_Nivel.FK_NivelEnsino) belongs to.</summary>
    public enum NivelEnsino
    {
        Vocacional = 1,
        ProfissionalCand = 2
    }
}
