using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Text;

namespace Utilities
{
    /// <summary>
    /// Posts named values, and optionally one file, to a web address as multipart/form-data.
    /// </summary>
    public class PostSubmitter
    {
        readonly string url;
        readonly List<KeyValuePair<string, string>> parameters = new List<KeyValuePair<string, string>>();
        HttpWebResponse response;

        public PostSubmitter(string url)
        {
            this.url = url;
        }

        public void AddPostParameter(string name, string value)
        {
            parameters.Add(new KeyValuePair<string, string>(name, value ?? ""));
        }

        /// <summary>
        /// Sends the parameters, and the file at filePath under the field fileField when filePath is
        /// not empty, and returns the answer's text. A service that can't be reached throws.
        /// </summary>
        public string PostMultiPartData(string fileField, string filePath)
        {
            string boundary = "----------" + DateTime.Now.Ticks.ToString("x");
            var request = (HttpWebRequest)WebRequest.Create(url);
            request.Method = "POST";
            request.ContentType = "multipart/form-data; boundary=" + boundary;
            using (var body = new MemoryStream())
            {
                foreach (var p in parameters)
                    Write(body, "--" + boundary + "\r\nContent-Disposition: form-data; name=\"" + p.Key + "\"\r\n\r\n" + p.Value + "\r\n");
                if (!string.IsNullOrEmpty(filePath))
                {
                    Write(body, "--" + boundary + "\r\nContent-Disposition: form-data; name=\"" + fileField + "\"; filename=\"" + Path.GetFileName(filePath) + "\"\r\nContent-Type: application/octet-stream\r\n\r\n");
                    byte[] data = File.ReadAllBytes(filePath);
                    body.Write(data, 0, data.Length);
                    Write(body, "\r\n");
                }
                Write(body, "--" + boundary + "--\r\n");
                request.ContentLength = body.Length;
                using (var stream = request.GetRequestStream())
                {
                    body.WriteTo(stream);
                }
            }
            Close();
            response = (HttpWebResponse)request.GetResponse();
            using (var reader = new StreamReader(response.GetResponseStream(), Encoding.UTF8))
            {
                return reader.ReadToEnd();
            }
        }

        /// <summary>
        /// Releases the last answer; the parameters stay for a later post.
        /// </summary>
        public void Close()
        {
            if (response != null)
            {
                response.Close();
                response = null;
            }
        }

        static void Write(Stream stream, string text)
        {
            byte[] data = Encoding.UTF8.GetBytes(text);
            stream.Write(data, 0, data.Length);
        }
    }
}
