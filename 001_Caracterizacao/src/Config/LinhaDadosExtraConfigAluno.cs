/*
 * Holds one flag, PodeSubmeterNovamente, a plain read/write property over a private field with no
 * extra logic.
 */
using Caracterizacao.Extensions;
using Caracterizacao.ViewLogic;

namespace Caracterizacao.Config
{
    public class LinhaDadosExtraConfigAluno
    {

        private bool _podeSubmeterNovamente;

        public bool PodeSubmeterNovamente
        {
            get { return _podeSubmeterNovamente; }
            set { _podeSubmeterNovamente = value; }
        }
    }
}
