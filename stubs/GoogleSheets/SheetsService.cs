// Stand-in for the Google Sheets v4 client: spreadsheets kept as local files, GoogleSheets/<spreadsheet id>/<sheet title>.tsv
// under the program's directory (one line per row, cells separated by tabs). A spreadsheet is a folder made by its user.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;
using Google.Apis.Services;
using Google.Apis.Sheets.v4.Data;

namespace Google.Apis.Sheets.v4
{
    /// <summary>
    /// Keeps spreadsheets as local tab-separated files instead of calling the web service:
    /// SheetsService roots SpreadsheetsResource at a GoogleSheets folder beside the program, which
    /// maps A1 ranges to a sheet file and cell block for values Get and Update and lists sheet
    /// files for a spreadsheet Get, all under one shared lock.
    /// </summary>
    public class SheetsService
    {
        public static class Scope
        {
            public const string Spreadsheets = "https://www.googleapis.com/auth/spreadsheets";
        }

        /// <summary>
        /// The initializer, with its credentials and application name, is ignored in this stub,
        /// unlike the real client, which uses it to authorize calls.
        /// </summary>
        public SheetsService(BaseClientService.Initializer initializer)
        {
            Spreadsheets = new SpreadsheetsResource(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GoogleSheets"));
        }

        public SpreadsheetsResource Spreadsheets { get; private set; }
    }

    public class SpreadsheetsResource
    {
        static readonly object sync = new object();
        readonly string root;

        internal SpreadsheetsResource(string root)
        {
            this.root = root;
            Values = new ValuesResource(this);
        }

        public ValuesResource Values { get; private set; }

        public GetRequest Get(string spreadsheetId)
        {
            return new GetRequest(this, spreadsheetId);
        }

        string Folder(string spreadsheetId)
        {
            string folder = Path.Combine(root, spreadsheetId ?? "");
            if (string.IsNullOrEmpty(spreadsheetId) || !Directory.Exists(folder))
                throw new GoogleApiException("Sheets", "Requested entity was not found. [404]");
            return folder;
        }

        /// <summary>Sheet file and the cell block named by an A1 range such as "Name!A:A", "Name!A5" or "Name!B2:D9".</summary>
        string Locate(string spreadsheetId, string range, out int col1, out int row1, out int col2, out int row2)
        {
            int bang = range.LastIndexOf('!');
            string title = range.Substring(0, Math.Max(bang, 0)).Trim('\'');
            string file = Path.Combine(Folder(spreadsheetId), title + ".tsv");
            Match m = Regex.Match(range.Substring(bang + 1), @"^([A-Z]*)(\d*)(?::([A-Z]*)(\d*))?$");
            if (bang <= 0 || !File.Exists(file) || !m.Success)
                throw new GoogleApiException("Sheets", "Unable to parse range: " + range + " [400]");
            col1 = Column(m.Groups[1].Value, 0);
            row1 = m.Groups[2].Value.Length == 0 ? 0 : int.Parse(m.Groups[2].Value) - 1;
            col2 = m.Groups[4].Success ? Column(m.Groups[3].Value, int.MaxValue) : (m.Groups[1].Value.Length == 0 ? int.MaxValue : col1);
            row2 = m.Groups[4].Success ? (m.Groups[4].Value.Length == 0 ? int.MaxValue : int.Parse(m.Groups[4].Value) - 1)
                : (m.Groups[2].Value.Length == 0 ? int.MaxValue : row1);
            return file;
        }

        static int Column(string letters, int none)
        {
            if (letters.Length == 0) return none;
            int n = 0;
            foreach (char c in letters) n = n * 26 + (c - 'A' + 1);
            return n - 1;
        }

        static List<List<string>> Read(string file)
        {
            return File.ReadAllLines(file, Encoding.UTF8).Select(l => l.Length == 0 ? new List<string>() : l.Split('\t').ToList()).ToList();
        }

        public class GetRequest
        {
            readonly SpreadsheetsResource owner;
            readonly string spreadsheetId;

            internal GetRequest(SpreadsheetsResource owner, string spreadsheetId)
            {
                this.owner = owner;
                this.spreadsheetId = spreadsheetId;
            }

            public Spreadsheet Execute()
            {
                lock (sync)
                {
                    // Sheets come back in ordinal file-name order with only a title, unlike the
                    // real service, which keeps the spreadsheet's tab order and fills more
                    // properties.
                    IList<Sheet> sheets = Directory.GetFiles(owner.Folder(spreadsheetId), "*.tsv").OrderBy(f => f, StringComparer.Ordinal)
                        .Select(f => new Sheet { Properties = new SheetProperties { Title = Path.GetFileNameWithoutExtension(f) } }).ToList();
                    return new Spreadsheet { SpreadsheetId = spreadsheetId, Sheets = sheets };
                }
            }
        }

        public class ValuesResource
        {
            readonly SpreadsheetsResource owner;

            internal ValuesResource(SpreadsheetsResource owner)
            {
                this.owner = owner;
            }

            public GetRequest Get(string spreadsheetId, string range)
            {
                return new GetRequest(owner, spreadsheetId, range);
            }

            public UpdateRequest Update(ValueRange body, string spreadsheetId, string range)
            {
                return new UpdateRequest(owner, body, spreadsheetId, range);
            }

            public class GetRequest
            {
                readonly SpreadsheetsResource owner;
                readonly string spreadsheetId, range;

                internal GetRequest(SpreadsheetsResource owner, string spreadsheetId, string range)
                {
                    this.owner = owner;
                    this.spreadsheetId = spreadsheetId;
                    this.range = range;
                }

                /// <summary>The block's rows; like the service, trailing empty cells and rows are left out and an empty block has no Values.</summary>
                public ValueRange Execute()
                {
                    int col1, row1, col2, row2;
                    List<List<string>> rows;
                    lock (sync) rows = Read(owner.Locate(spreadsheetId, range, out col1, out row1, out col2, out row2));
                    List<IList<object>> values = new List<IList<object>>();
                    for (int r = row1; r < rows.Count && r <= row2; r++)
                    {
                        List<object> cells = rows[r].Skip(col1).Take(col2 == int.MaxValue ? int.MaxValue : col2 - col1 + 1).Cast<object>().ToList();
                        while (cells.Count > 0 && (string)cells[cells.Count - 1] == "") cells.RemoveAt(cells.Count - 1);
                        values.Add(cells);
                    }
                    while (values.Count > 0 && values[values.Count - 1].Count == 0) values.RemoveAt(values.Count - 1);
                    // Range echoes the request as given, where the real service returns the
                    // block's normalized A1 range.
                    return new ValueRange { Range = range, Values = values.Count == 0 ? null : values };
                }
            }

            public class UpdateRequest
            {
                public enum ValueInputOptionEnum { RAW }

                readonly SpreadsheetsResource owner;
                readonly ValueRange body;
                readonly string spreadsheetId, range;

                internal UpdateRequest(SpreadsheetsResource owner, ValueRange body, string spreadsheetId, string range)
                {
                    this.owner = owner;
                    this.body = body;
                    this.spreadsheetId = spreadsheetId;
                    this.range = range;
                }

                public ValueInputOptionEnum? ValueInputOption { get; set; }

                /// <summary>Writes the rows from the range's first cell on, as text.</summary>
                public void Execute()
                {
                    if (ValueInputOption == null)
                        throw new GoogleApiException("Sheets", "'valueInputOption' is required but not specified [400]");
                    lock (sync)
                    {
                        int col1, row1, col2, row2;
                        string file = owner.Locate(spreadsheetId, range, out col1, out row1, out col2, out row2);
                        List<List<string>> rows = Read(file);
                        // Rows and cells beyond the range's end are written anyway, whereas the
                        // real service rejects values that fall outside the given range.
                        for (int r = 0; r < body.Values.Count; r++)
                        {
                            while (rows.Count <= row1 + r) rows.Add(new List<string>());
                            List<string> row = rows[row1 + r];
                            for (int c = 0; c < body.Values[r].Count; c++)
                            {
                                while (row.Count <= col1 + c) row.Add("");
                                row[col1 + c] = Convert.ToString(body.Values[r][c]);
                            }
                        }
                        File.WriteAllLines(file, rows.Select(l => string.Join("\t", l)), Encoding.UTF8);
                    }
                }
            }
        }
    }
}

namespace Google.Apis.Sheets.v4.Data
{
    public class Spreadsheet
    {
        public string SpreadsheetId { get; set; }
        public IList<Sheet> Sheets { get; set; }
    }

    public class Sheet
    {
        public SheetProperties Properties { get; set; }
    }

    public class SheetProperties
    {
        public string Title { get; set; }
    }

    public class ValueRange
    {
        public string Range { get; set; }
        public IList<IList<object>> Values { get; set; }
    }
}
