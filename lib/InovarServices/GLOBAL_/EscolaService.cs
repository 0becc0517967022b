/*
 * Loads a school's record by key through the Escola entity and decides from its regional
 * directorate whether it is in the Azores.
 */
using InovarDal.DALIDENT;

namespace InovarServices.GLOBAL_
{
    public class EscolaService
    {
        /// <summary>Direcção regional 6 is the Azores.</summary>
        public bool VerificaEscolaAcores(int pkEscola)
        {
            return Get_DadosEscola(pkEscola).Fk_Dre == 6;
        }

        public Escola Get_DadosEscola(int pkEscola)
        {
            return new Escola(pkEscola);
        }
    }
}
