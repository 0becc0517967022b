/*
 * Two enums with explicit integer values, so each member's number stays fixed if members are
 * reordered.
 */
namespace Caracterizacao.Helpers
{
    public enum TipoDeEnsino
    {
        Regular = 0,
        Profissional = 1,
        Recorrente = 2,
        /// <summary>
        /// No member has value 3; this one is 4.
        /// </summary>
        Profij = 4
    }

    public enum TiposResposta
    {
        Opcoes = 0,
        Itervalos = 1,
        Valor = 2,
        OpcoesMultiplas = 3,
        Numerico = 4
    }
}
