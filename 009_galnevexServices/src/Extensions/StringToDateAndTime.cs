using System;
using System.Globalization;

namespace galnevex.Services.Extensions
{
    public static class StringToDateAndTime
    {
        /// <summary>
        /// Método genérico para parsear uma data e hora seguindo um formato brasileiro e com padrão internacional
        /// Recebe como parâmetro a data e hora bem como um formato caso a data não esteja nesse formato utiliza o padrão para o parseamento
        /// retornando nulo caso não seja possível converter. 
        /// </summary>
        /// <param name="valor"></param>
        /// <param name="formato"></param>
        /// <returns></returns>
        public static DateTime ToDateAndTime(this string valor, string formato = "yyyy-MM-ddTHH-mm")
        {
           DateTime? d = ToDateAndTimeNullable(valor, formato);

            return d.HasValue ? d.Value : DateTime.MinValue;
        }

        /// <summary>
        /// Método genérico para parsear uma data e hora seguindo um formato brasileiro e com padrão internacional
        /// Recebe como parâmetro a data e hora bem como um formato caso a data não esteja nesse formato utiliza o padrão para o parseamento
        /// retornando nulo caso não seja possível converter. 
        /// </summary>
        /// <param name="valor"></param>
        /// <param name="formato"></param>
        /// <returns></returns>
        public static DateTime? ToDateAndTimeNullable(this string valor, string formato = "yyyy-MM-ddTHH-mm")
        {
            if (string.IsNullOrWhiteSpace(valor))
                return null;

            DateTime dataParseada;
            // Exact match with the invariant culture, so the server's regional settings never
            // change the result.
            if (DateTime.TryParseExact(valor, formato, CultureInfo.InvariantCulture, DateTimeStyles.None, out dataParseada))
            {
                return dataParseada;
            }
            return null;
        }
    }
}
