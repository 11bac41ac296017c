// Stand-in for Telegram's Bot API server: answers sendMessage and sendPhoto on 127.0.0.1 and keeps what each chat received as files.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Text.RegularExpressions;
using System.Threading;
using System.Web.Script.Serialization;

namespace TelegramBotApi
{
    /// <summary>
    /// Requests come as the client sends them to a Bot API server: POST {base}/bot{token}/{method}, parameters as JSON
    /// or multipart form data (files). Each answer is {"ok":true,"result":...} or {"ok":false,"error_code":..,"description":..}.
    /// Chat {id} keeps its messages as {folder}/{id}/{message_id}.txt (the text) and {message_id}.jpg (a photo).
    /// </summary>
    public class BotApiServer
    {
        readonly HttpListener listener = new HttpListener();
        readonly JavaScriptSerializer json = new JavaScriptSerializer();
        readonly object sync = new object();

        public BotApiServer(int port, string folder)
        {
            Folder = folder;
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/");
        }

        public string Folder { get; private set; }

        /// <summary>Usage: TelegramBotApi.exe [port, 8081] [folder, "received" beside the exe]. Runs until killed.</summary>
        static void Main(string[] args)
        {
            var server = new BotApiServer(args.Length > 0 ? int.Parse(args[0]) : 8081,
                args.Length > 1 ? args[1] : Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "received"));
            server.Start();
            Console.WriteLine("Bot API stand-in on 127.0.0.1, keeping messages in " + server.Folder);
            Thread.Sleep(Timeout.Infinite);
        }

        public void Start()
        {
            Directory.CreateDirectory(Folder);
            listener.Start();
            new Thread(() =>
            {
                while (true)
                {
                    HttpListenerContext context;
                    try { context = listener.GetContext(); }
                    catch (Exception) { return; }
                    ThreadPool.QueueUserWorkItem(_ => Answer(context));
                }
            }) { IsBackground = true }.Start();
        }

        public void Stop()
        {
            listener.Close();
        }

        void Answer(HttpListenerContext context)
        {
            int status = 200;
            Dictionary<string, object> body;
            try
            {
                body = new Dictionary<string, object> { { "ok", true }, { "result", Call(context.Request) } };
            }
            catch (ApiError e)
            {
                status = e.Code;
                body = new Dictionary<string, object> { { "ok", false }, { "error_code", e.Code }, { "description", e.Message } };
            }
            Reply(context.Response, status, body);
        }

        void Reply(HttpListenerResponse response, int status, object body)
        {
            byte[] bytes = Encoding.UTF8.GetBytes(json.Serialize(body));
            response.StatusCode = status;
            response.ContentType = "application/json";
            response.ContentLength64 = bytes.Length;
            response.OutputStream.Write(bytes, 0, bytes.Length);
            response.Close();
        }

        object Call(HttpListenerRequest request)
        {
            // Any token of this shape is accepted here, whereas the Telegram server answers 401
            // Unauthorized to a token it does not know.
            Match path = Regex.Match(request.Url.AbsolutePath, @"^/bot(\d+):([\w-]+)/(\w+)$");
            if (!path.Success) throw new ApiError(404, "Not Found");
            long botId = long.Parse(path.Groups[1].Value);
            var text = new Dictionary<string, string>();
            var files = new Dictionary<string, byte[]>();
            byte[] body;
            using (var buffer = new MemoryStream())
            {
                request.InputStream.CopyTo(buffer);
                body = buffer.ToArray();
            }
            // Only JSON and multipart bodies are read. Telegram also takes parameters from the
            // query string and from application/x-www-form-urlencoded bodies; here those are
            // dropped, so such a request ends in "chat not found".
            string type = request.ContentType ?? "";
            if (type.StartsWith("application/json"))
            {
                foreach (var pair in json.Deserialize<Dictionary<string, object>>(Encoding.UTF8.GetString(body)))
                    text[pair.Key] = Convert.ToString(pair.Value, System.Globalization.CultureInfo.InvariantCulture);
            }
            else if (type.StartsWith("multipart/form-data"))
            {
                ReadMultipart(body, type.Substring(type.IndexOf("boundary=", StringComparison.Ordinal) + 9).Trim('"'), text, files);
            }

            string method = path.Groups[3].Value.ToLowerInvariant();
            if (method != "sendmessage" && method != "sendphoto") throw new ApiError(404, "Not Found: method not found");
            long chatId;
            // Any integer passes, with no check that the chat exists. A "@username" chat_id, which
            // Telegram accepts for channels, is refused here.
            if (!text.ContainsKey("chat_id") || !long.TryParse(text["chat_id"], out chatId)) throw new ApiError(400, "Bad Request: chat not found");

            // Every negative id is typed "group" here, whereas Telegram also reports supergroups
            // and channels.
            var message = new Dictionary<string, object>
            {
                { "from", new Dictionary<string, object> { { "id", botId }, { "is_bot", true }, { "first_name", "bot" + botId } } },
                { "chat", new Dictionary<string, object> { { "id", chatId }, { "type", chatId < 0 ? "group" : "private" } } },
                { "date", (long)(DateTime.UtcNow - new DateTime(1970, 1, 1)).TotalSeconds },
            };
            if (method == "sendmessage")
            {
                string said;
                if (!text.TryGetValue("text", out said) || said.Trim().Length == 0) throw new ApiError(400, "Bad Request: message text is empty");
                // parse_mode and entities are ignored, so markup stays in the returned text,
                // unlike Telegram, which parses it out.
                message["text"] = said;
                message["message_id"] = Keep(chatId, ".txt", Encoding.UTF8.GetBytes(said));
            }
            else
            {
                // The photo is a file part named "photo", or "attach://<part name>" naming one.
                byte[] photo;
                string attached;
                if (!files.TryGetValue("photo", out photo) && text.TryGetValue("photo", out attached) && attached.StartsWith("attach://"))
                    files.TryGetValue(attached.Substring(9), out photo);
                if (photo == null) throw new ApiError(400, "Bad Request: there is no photo in the request");
                Size size;
                try
                {
                    using (var image = Image.FromStream(new MemoryStream(photo))) size = image.Size;
                }
                catch (Exception) { throw new ApiError(400, "Bad Request: IMAGE_PROCESS_FAILED"); }
                int id = Keep(chatId, ".jpg", photo);
                message["message_id"] = id;
                // One size with the upload's own dimensions is returned, whereas Telegram lists
                // several scaled sizes.
                message["photo"] = new[] { new Dictionary<string, object> {
                    { "file_id", chatId + "_" + id }, { "file_unique_id", chatId + "_" + id }, { "width", size.Width }, { "height", size.Height }, { "file_size", photo.Length } } };
                if (text.ContainsKey("caption")) message["caption"] = text["caption"];
            }
            return message;
        }

        /// <summary>Stores what the chat received under the chat's next message id.</summary>
        int Keep(long chatId, string extension, byte[] content)
        {
            lock (sync)
            {
                string chat = Path.Combine(Folder, chatId.ToString());
                Directory.CreateDirectory(chat);
                int id = Directory.GetFiles(chat).Select(f => int.Parse(Path.GetFileNameWithoutExtension(f))).DefaultIfEmpty(0).Max() + 1;
                File.WriteAllBytes(Path.Combine(chat, id + extension), content);
                return id;
            }
        }

        static void ReadMultipart(byte[] body, string boundary, Dictionary<string, string> text, Dictionary<string, byte[]> files)
        {
            byte[] mark = Encoding.ASCII.GetBytes("--" + boundary);
            int start = Find(body, mark, 0);
            while (start >= 0)
            {
                int head = start + mark.Length + 2;
                int next = Find(body, mark, head);
                if (next < 0) break;
                int blank = Find(body, Encoding.ASCII.GetBytes("\r\n\r\n"), head);
                string headers = Encoding.UTF8.GetString(body, head, blank - head);
                byte[] content = body.Skip(blank + 4).Take(next - 2 - (blank + 4)).ToArray();
                Match name = Regex.Match(headers, "name=\"?([^\";\r\n]+)\"?");
                if (Regex.IsMatch(headers, "filename")) files[name.Groups[1].Value] = content;
                else text[name.Groups[1].Value] = Encoding.UTF8.GetString(content);
                start = next;
            }
        }

        static int Find(byte[] data, byte[] what, int from)
        {
            for (int i = from; i <= data.Length - what.Length; i++)
            {
                int j = 0;
                while (j < what.Length && data[i + j] == what[j]) j++;
                if (j == what.Length) return i;
            }
            return -1;
        }

        class ApiError : Exception
        {
            public ApiError(int code, string description) : base(description) { Code = code; }
            public int Code { get; private set; }
        }
    }
}
