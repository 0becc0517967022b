/*
 * Builds links to help-manual and news pages and packs request data into a single tk query
 * parameter. The public builders pick a base URL, falling back to fixed hosts when it is blank,
 * and may add a path segment. They then pass an anonymous parameter object to BuildUrl, which
 * serializes it to JSON, Base64-encodes it and writes it into the query through
 * AddOrUpdateParameter.
 */
using galnevex.Services.Extensions;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.Text;
using System.Web;

namespace galnevex.Services.Blazor
{
    public class BlazorUrlManager
    {
        public static string BuildUrlManuaisAjuda(string url, int aplicacao, List<string> restricoesPublicoAlvo)
        {
            if (string.IsNullOrWhiteSpace(url))
                url = "https://manuais.example";

            return BuildUrl(url, "pesquisa", new
            {
                aplicacao,
                restricoesPublicoAlvo
            });
        }

        public static string BuildUrlNoticiasVisualizador(string url, int aplicacao)
        {
            return BuildUrl(GetUrlNoticias(url), "visualizador", new
            {
                aplicacao
            });
        }

        public static string BuildUrlNoticiasVerifica(string url, int aplicacao)
        {
            return string.Format("{0}/{1}/{2}", GetUrlNoticias(url), "temnovidades", aplicacao);
        }

        private static string GetUrlNoticias(string url)
        {
            if (string.IsNullOrWhiteSpace(url))
                return "https://noticias.example";

            return url;
        }

        public static string BuildUrl<T>(string url, T parameter)
        {            
            return BuildUrl<T>(url, "", parameter);
        }

        public static string BuildUrl<T>(string url, string path, T parameter)
        {
            // Adicionar o caminho desejado
            if (!string.IsNullOrWhiteSpace(path))
                url = string.Format("{0}/{1}", url.TrimEnd('/'), path.TrimStart('/'));

            // Serializar e formatar o parâmetro
            var token = HttpUtility.UrlEncode(RequestObjectToBase64(parameter));

            // Incluir param na url
            var uri = new Uri(url).AddOrUpdateParameter("tk", token);
            return uri.ToString();
        }

        // Codificar
        private static string RequestObjectToBase64<T>(T obj)
        {
            var jsonRequestData = JsonConvert.SerializeObject(obj);                                    
            return Convert.ToBase64String(System.Text.ASCIIEncoding.UTF8.GetBytes(jsonRequestData));
        }
    }
}
