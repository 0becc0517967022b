using System;
using System.Collections.Generic;
using System.Configuration;

namespace MilaLia.Core.Shared
{
    /// <summary>
    /// The addresses of the suite's applications, read from the config file's appSettings: key
    /// "ApiEndPoint.&lt;AppItem&gt;" holds that application's URL.
    /// </summary>
    public class ApiEndPoint
    {
        public class Item
        {
            public AppItem App { get; set; }
            public string URL { get; set; }
        }

        /// <summary>One item for each application that has an address set.</summary>
        public List<Item> Get()
        {
            var items = new List<Item>();
            foreach (AppItem app in Enum.GetValues(typeof(AppItem)))
            {
                var url = ConfigurationManager.AppSettings["ApiEndPoint." + app];
                if (!string.IsNullOrWhiteSpace(url)) items.Add(new Item { App = app, URL = url });
            }
            return items;
        }
    }
}
