using System;

namespace MilaLia.Core
{
    /// <summary>
    /// Reports a long job's progress to whoever shows it (a progress bar, a log): the range of
    /// steps, then each step reached with a title and a message.
    /// </summary>
    public class ProgressReporter
    {
        public event Action<int, string, string> ProgressChanged;

        public int Minimo { get; private set; }
        public int Maximo { get; private set; }
        public int Valor { get; private set; }
        public string Mensagem { get; private set; }

        public void SetMinMaxProgressBar(int minimo, int maximo)
        {
            Minimo = minimo;
            Maximo = maximo;
            Valor = minimo;
        }

        public void ReportProgress(int valor, string titulo, string mensagem)
        {
            Valor = valor;
            Mensagem = mensagem;
            var handler = ProgressChanged;
            if (handler != null) handler(valor, titulo, mensagem);
        }
    }
}
