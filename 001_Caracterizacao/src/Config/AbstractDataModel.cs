/*
 * Plain holder pairing a process number with a property name and its value.
 */
namespace Caracterizacao.Config
{
    internal class AbstractDataModel
    {
        public int Processo { get; set; }

        public string  Propriadade { get; set; }

        public string Valor  { get; set; }

    }
}
