/*
 * Sends English text to the translation service at ServiceUrl for Russian, parses the XML reply
 * and returns the inner text of the first child of a root Translation element. Any exception, or a
 * reply without such a child, returns the input unchanged.
 */
using System;
using System.Text;
using System.Net;
using System.Xml;

namespace Translate
{
    public class Translater
    {
        /// <summary>The address of the translation service, from the setting TranslateServiceUrl.</summary>
        public static string ServiceUrl = System.Configuration.ConfigurationManager.AppSettings["TranslateServiceUrl"] ?? "https://translate.yandex.net";

        public static string запросить_перевод(string source)
        {
            try
            {
                WebRequest req = WebRequest.Create(ServiceUrl);
                req.Proxy.Credentials = CredentialCache.DefaultCredentials;

                WebClient c = new WebClient();
                c.Headers = new WebHeaderCollection()
                {
                    {"user-agent", "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.2; .NET CLR 1.0.3705;)"}

                };
                c.Encoding = Encoding.UTF8;
                // The text is escaped before it is put in the query, and null is sent as empty
                // text.
                string s = c.DownloadString(
                    ServiceUrl + "/api/v1.5/tr/translate?key=YOUR_API_KEY&text=" + Uri.EscapeDataString(source ?? string.Empty) + "&lang=en-ru");

                XmlDocument doc = new XmlDocument();
                doc.LoadXml(s);

                foreach (XmlNode xNode in doc.SelectNodes("Translation")) {
                    foreach (XmlNode xNodeItem in xNode.ChildNodes)
                    {
                        // Returns on the first child, so only the first text segment of the reply
                        // is used.
                        return xNodeItem.InnerText;
                    }
                }


            }
            catch
            {
                // Network, HTTP and XML parsing failures all come back as the original text, so
                // callers get no sign that translation failed.
                return source;
            }

            return source;
        }

    }
}
