using galnevex.Services.Blazor;

namespace galnevex.Blazor.Gizmox
{
    public static class BlazorRequests
    {
        /// <summary>Builds the addresses that hand a request to a Blazor page.</summary>
        public static class Negotiator
        {
            /// <summary>The url with the parameter object as its "tk" argument (JSON, Base64, URL-encoded).</summary>
            public static string BuildUrl<T>(string url, T parameter)
            {
                return BlazorUrlManager.BuildUrl(url, parameter);
            }
        }
    }
}
