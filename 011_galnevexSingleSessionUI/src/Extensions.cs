/*
 * Extension helpers for the session UI. They style a control as an icon button, merge query
 * parameters into a URI, and work out the caller's IP. They also search a control tree by type and
 * name, and swap a control for a placeholder label and back. The IP overloads chain from control
 * to context to request, and each returns a marker string when a link in that chain is null.
 * SetNoData and RemoveNoData are paired through the fixed label name, so RemoveNoData only undoes
 * a label that SetNoData added to the same parent.
 */
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Linq;
using System.Web;
using Gizmox.WebGUI.Common.Interfaces;
using Gizmox.WebGUI.Common.Resources;
using Gizmox.WebGUI.Forms;
using Gizmox.WebGUI.Forms.Layout;

namespace galnevex.SingleSession.UI
{
    public static class Extensions
    {
        public static Control SetBtnBarraPerfilStyle(this Control btn, string imageName)
        {
            btn.Cursor = Cursors.Hand;
            btn.Text = "";
            btn.BackgroundImage = MyResources.GetImage(imageName);
            btn.BackgroundImageLayout = ImageLayout.Zoom;
            btn.BackColor = System.Drawing.Color.Transparent;
            return btn;
        }
        /// <summary>
        /// Wraps the single pair in a dictionary so both overloads share one merging path.
        /// </summary>
        public static Uri AddOrUpdateParameter(this Uri url, string paramName, string paramValue)
        {
            var queryParams = new Dictionary<string, string>();
            queryParams[paramName] = paramValue;
            return AddOrUpdateParameters(url, queryParams);
        }
        /// <summary>
        /// Parses the existing query, then each given key overwrites or is added; keys not in the
        /// dictionary are kept. For example, ?a=1 merged with {a:2, b:3} gives a=2&amp;b=3.
        /// </summary>
        public static Uri AddOrUpdateParameters(this Uri url, Dictionary<string, string> queryParams)
        {
            var uriBuilder = new UriBuilder(url);
            var query = HttpUtility.ParseQueryString(uriBuilder.Query);
            foreach (var queryParam in queryParams)
            {
                query[queryParam.Key] = queryParam.Value;
            }
            uriBuilder.Query = query.ToString();
            return uriBuilder.Uri;
        }
        /// <summary>
        /// Checks the three forwarding headers in this order and returns the first non-empty one.
        /// If all are empty it falls back to UserHostAddress. Any exception while reading them
        /// returns a marker string instead of propagating.
        /// </summary>
        public static string GetCallerIP(this HttpRequest request)
        {
            if (request == null)
                return "no_request";

            try
            {
                string result;
                result = GetFirstFromHeader(request.Headers, "CF-Connecting-IP");
                if (!string.IsNullOrEmpty(result))
                    return result;
                result = GetFirstFromHeader(request.Headers, "True-Client-IP");
                if (!string.IsNullOrEmpty(result))
                    return result;
                result = GetFirstFromHeader(request.Headers, "X-Forwarded-For");
                if (!string.IsNullOrEmpty(result))
                    return result;
                return request.UserHostAddress;
            }
            catch
            {
                return "no_userhostaddress";
            }
        }
        public static string GetCallerIP(this IContext context)
        {
            if (context == null)
                return "no_context";
            if (context.HttpContext == null)
                return "no_httpcontext";
            if (context.HttpContext.Request == null)
                return "no_request";
            return context.HttpContext.Request.GetCallerIP();
        }
        public static string GetCallerIP(this Control control)
        {
            if (control == null)
                return "no_control";
            if (control.Context == null)
                return "no_context";
            return control.Context.GetCallerIP();
        }

        /// <summary>
        /// When a header repeats, only its first value is used. A missing header gives an empty
        /// string, which the caller treats as absent.
        /// </summary>
        private static string GetFirstFromHeader(NameValueCollection headers, string header)
        {
            var items = headers.GetValues(header);
            if (items == null || items.Length == 0)
                return string.Empty;
            return items.First();
        }
        /// <summary>
        /// Depth-first, pre-order search. The parent itself is tested before its children, and a
        /// match needs both the right type and the exact Name.
        /// </summary>
        public static T FindControl<T>(this Control parent, string controlName) where T : Control
        {
            var controlIsT = parent as T;
            if (controlIsT != null && controlIsT.Name == controlName)
                return controlIsT;

            if (!parent.HasChildren)
                return null;

            foreach (Control c in parent.Controls)
            {
                var result = FindControl<T>(c, controlName);
                if (result != null)
                {
                    return result;
                }
            }
            return null;
        }
        /// <summary>
        /// The label copies the source's size, dock and location so it takes the same place, and
        /// the source is then hidden. Without a parent there is nowhere to add the label, so
        /// nothing happens.
        /// </summary>
        public static void SetNoData(this Control source, string message = "Sem dados", System.Drawing.ContentAlignment contentAlignment = System.Drawing.ContentAlignment.MiddleCenter)
        {
            if (source == null || source.Parent == null)
                return;

            var lbl = new Label();
            lbl.BackColor = System.Drawing.Color.White;
            lbl.Name = "lblNoData_VWG";
            lbl.Text = message;
            lbl.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            lbl.AutoSize = false;
            lbl.Size = source.Size;
            lbl.Dock = source.Dock;
            lbl.Location = source.Location;
            lbl.BringToFront();
            source.Parent.Controls.Add(lbl);
            source.Visible = false;
        }
        public static void RemoveNoData(this Control source)
        {
            if (source == null || source.Parent == null)
                return;

            if (!source.Parent.Controls.ContainsKey("lblNoData_VWG"))
                return;

            source.Parent.Controls.RemoveByKey("lblNoData_VWG");
            source.Visible = true;
        }
    }
}
