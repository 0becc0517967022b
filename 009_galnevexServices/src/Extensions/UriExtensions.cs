/*
 * Sets query-string parameters on a URI while keeping the ones already present. The
 * single-parameter form wraps its pair in a dictionary and passes it to AddOrUpdateParameters.
 */
using System;
using System.Collections.Generic;
using System.Web;

namespace galnevex.Services.Extensions
{
    public static class UriExtensions
    {
        public static Uri AddOrUpdateParameter(this Uri url, string paramName, string paramValue)
        {
            var @params = new Dictionary<string, string>();
            
            @params[paramName] = paramValue;

            return AddOrUpdateParameters(url, @params);
        }

        public static Uri AddOrUpdateParameters(this Uri url, Dictionary<string, string> @params)
        {
            var uriBuilder = new UriBuilder(url);
            var query = HttpUtility.ParseQueryString(uriBuilder.Query);

            // Assigning by key replaces an existing value of the same name instead of adding a
            // duplicate.
            foreach (var item in @params)
                query[item.Key] = item.Value;

            uriBuilder.Query = query.ToString();

            return uriBuilder.Uri;
        }
    }
}
