/*
 * Builds a set of server addresses from one base address, then either downloads whole text files
 * from the server or posts a single form field to one shared request endpoint. f_check_connexion
 * only tests that the base address can be opened. The three pub methods return the downloaded
 * text, or an empty string on any error. The POST methods each send one key=value body to
 * str_php_requests; f_check_user, f_check_lcnc and f_check_payed return the reply text, while the
 * two sub_ methods discard it, and all five show a message box when an exception occurs.
 */
using System;
using System.IO;
using System.Net;
using System.Text;
using Microsoft.VisualBasic;

namespace Client
{
    public class ServerLink
    {
        /// <summary>
        /// Every other address field is concatenated from this one once, in the constructor, so
        /// reassigning it later leaves the derived fields pointing at the old base.
        /// </summary>
        public string str_link_web;
        public string str_link_mail;
        public string str_link_rgst;
        public string str_link_lcnc;
        public string str_link_account;
        /// <summary>
        /// All five POST methods target this one endpoint; the server can only tell them apart by
        /// the form key each sends (user, lcnc, payed, appli_use, counter).
        /// </summary>
        public string str_php_requests;
        public string str_link_updt;

        public string str_pub_img;
        /// <summary>
        /// Unlike the three fields around it, this is a folder prefix ending in a slash rather than
        /// a file address.
        /// </summary>
        public string str_pub_img_path;
        public string str_pub_txt;
        public string str_pub_link;

        public ServerLink()
        {
            str_link_web = "http://vendor.example/";
            str_link_mail = "contact@vendor.example";
            // For a base ending in a slash the result is base plus "rgst.php?rgst=rgst";
            // str_link_lcnc differs only in the query value.
            str_link_rgst = str_link_web + "rgst.php?rgst=rgst";
            str_link_lcnc = str_link_web + "rgst.php?rgst=lcnc";
            str_link_account = str_link_web + "account.php";
            str_php_requests = str_link_web + "php/php_requests.php";
            str_link_updt = str_link_web + "downloads/updt";
            str_pub_img = str_link_web + "pub/pub_img.txt";
            str_pub_img_path = str_link_web + "pub/";
            str_pub_txt = str_link_web + "pub/pub_txt.txt";
            str_pub_link = str_link_web + "pub/pub_link.txt";
        }

        /// <summary>
        /// True means only that a response stream could be opened, and no content is read. Any
        /// exception, such as a name lookup failure, a timeout or an HTTP error status, yields
        /// false.
        /// </summary>
        public bool f_check_connexion()
        {
            try
            {
                using (var client = new WebClient())
                {
                    // Disposing the stream straight away ends the check without downloading the
                    // body.
                    using (var read = client.OpenRead(str_link_web))
                    {
                        return true;
                    }
                }
            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// The result is an object holding a string, so callers must cast it; an empty file and a
        /// failed download both come back as an empty string.
        /// </summary>
        public object f_pub_img()
        {
            var read = new WebClient();

            try
            {
                // ReadToEnd reads the whole response as one string, using the StreamReader default
                // encoding handling.
                StreamReader sr = new StreamReader(read.OpenRead(str_pub_img));
                string pub_img = sr.ReadToEnd();
                return pub_img;
            }
            catch (Exception)
            {
                return "";
            }
        }

        public object f_pub_txt()
        {
            var read = new WebClient();
            try
            {
                StreamReader sr = new StreamReader(read.OpenRead(str_pub_txt));
                string pub_txt = sr.ReadToEnd();
                return pub_txt;
            }
            catch (Exception)
            {
                return "";
            }
        }

        public object f_pub_link()
        {
            var read = new WebClient();

            try
            {
                StreamReader sr = new StreamReader(read.OpenRead(str_pub_link));
                string pub_link = sr.ReadToEnd();
                return pub_link;
            }
            catch (Exception)
            {
                return "";
            }
        }

        /// <summary>
        /// The caller's value is placed after "user=" as is; for a_cust "abc" the body is
        /// "user=abc", which is 8 bytes.
        /// </summary>
        public object f_check_user(string a_cust)
        {
            try
            {
                string postdata = "user=" + a_cust;
                byte[] data = Encoding.UTF8.GetBytes(postdata);
                Stream str_data;
                StreamReader resp_data;

                WebRequest request = WebRequest.Create(str_php_requests);
                request.Method = "POST";
                request.ContentType = "application/x-www-form-urlencoded";
                // ContentLength must match the encoded byte count, not the character count, and
                // must be set before the request stream is opened.
                request.ContentLength = data.Length;

                str_data = request.GetRequestStream();
                str_data.Write(data, 0, data.Length);
                // The request stream is closed before GetResponse so the full body has been sent
                // when the reply is requested.
                str_data.Close();

                // GetResponse throws for HTTP error statuses, so those replies go to the catch
                // block rather than being returned.
                WebResponse response = request.GetResponse();
                str_data = response.GetResponseStream();
                resp_data = new StreamReader(str_data);

                string receivedResponse = resp_data.ReadToEnd();
                resp_data.Close();
                response.Close();
                return receivedResponse;
            }
            catch (Exception exc)
            {
                // The message box blocks the calling thread until dismissed. Returning "0"
                // afterwards means a server reply of "0" and a failure look the same to the
                // caller.
                Interaction.MsgBox("wb f_check_user : " + exc.Message.ToString(), MsgBoxStyle.OkOnly, null);
                return "0";
            }
        }

        /// <summary>
        /// Same exchange as f_check_user, with the form key lcnc; this one also closes the response
        /// stream explicitly.
        /// </summary>
        public object f_check_lcnc(string a_lcnc)
        {
            try
            {
                string postdata = "lcnc=" + a_lcnc;
                byte[] data = Encoding.UTF8.GetBytes(postdata);
                Stream str_data;
                StreamReader resp_data;

                WebRequest request = WebRequest.Create(str_php_requests);
                request.Method = "POST";
                request.ContentType = "application/x-www-form-urlencoded";
                request.ContentLength = data.Length;

                str_data = request.GetRequestStream();
                str_data.Write(data, 0, data.Length);
                str_data.Close();

                WebResponse response = request.GetResponse();
                str_data = response.GetResponseStream();
                resp_data = new StreamReader(str_data);

                string receivedResponse = resp_data.ReadToEnd();
                resp_data.Close();
                str_data.Close();
                response.Close();
                return receivedResponse;
            }
            catch (Exception exc)
            {
                Interaction.MsgBox("wb f_check_lcnc : " + exc.Message.ToString(), MsgBoxStyle.OkOnly, null);
                return "0";
            }
        }

        /// <summary>
        /// Same exchange as f_check_user, with the form key payed and a_cust as the value.
        /// </summary>
        public object f_check_payed(string a_cust)
        {
            try
            {
                string postdata = "payed=" + a_cust;
                byte[] data = Encoding.UTF8.GetBytes(postdata);
                Stream str_data;
                StreamReader resp_data;

                WebRequest request = WebRequest.Create(str_php_requests);
                request.Method = "POST";
                request.ContentType = "application/x-www-form-urlencoded";
                request.ContentLength = data.Length;

                str_data = request.GetRequestStream();
                str_data.Write(data, 0, data.Length);
                str_data.Close();

                WebResponse response = request.GetResponse();
                str_data = response.GetResponseStream();
                resp_data = new StreamReader(str_data);

                string receivedResponse = resp_data.ReadToEnd();
                resp_data.Close();
                response.Close();
                return receivedResponse;
            }
            catch (Exception exc)
            {
                Interaction.MsgBox("wb f_check_payed : " + exc.Message.ToString(), MsgBoxStyle.OkOnly, null);
                return "0";
            }
        }

        /// <summary>
        /// The reply is read to the end but thrown away, so a caller cannot learn the outcome; a
        /// failure only shows a message box and nothing is returned or rethrown.
        /// </summary>
        public void sub_appli_use(string a_lcnc)
        {
            try
            {
                string postdata = "appli_use=" + a_lcnc;
                byte[] data = Encoding.UTF8.GetBytes(postdata);
                Stream str_data;
                StreamReader resp_data;

                WebRequest request = WebRequest.Create(str_php_requests);
                request.Method = "POST";
                request.ContentType = "application/x-www-form-urlencoded";
                request.ContentLength = data.Length;

                str_data = request.GetRequestStream();
                str_data.Write(data, 0, data.Length);
                str_data.Close();

                WebResponse response = request.GetResponse();
                str_data = response.GetResponseStream();
                resp_data = new StreamReader(str_data);

                string receivedResponse = resp_data.ReadToEnd();
                resp_data.Close();
                str_data.Close();
                response.Close();
            }
            catch (Exception exc)
            {
                Interaction.MsgBox("wb sub_appli_use : " + exc.Message.ToString(), MsgBoxStyle.OkOnly, null);
            }
        }

        public void sub_appli_inst(int a_counter)
        {
            try
            {
                // The int is turned into decimal text, for example 42 gives the body "counter=42".
                string postdata = "counter=" + a_counter.ToString();
                byte[] data = Encoding.UTF8.GetBytes(postdata);
                Stream str_data;
                StreamReader resp_data;

                WebRequest request = WebRequest.Create(str_php_requests);
                request.Method = "POST";
                request.ContentType = "application/x-www-form-urlencoded";
                request.ContentLength = data.Length;

                str_data = request.GetRequestStream();
                str_data.Write(data, 0, data.Length);
                str_data.Close();

                WebResponse response = request.GetResponse();
                str_data = response.GetResponseStream();
                resp_data = new StreamReader(str_data);

                // The reply text is read so the exchange completes before the streams are closed,
                // but it is not used.
                string receivedResponse = resp_data.ReadToEnd();
                resp_data.Close();
                str_data.Close();
                response.Close();
            }
            catch (Exception exc)
            {
                Interaction.MsgBox("wb sub_appli_inst : " + exc.Message.ToString(), MsgBoxStyle.OkOnly, null);
            }
        }
    }
}
