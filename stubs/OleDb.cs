// Stands in for System.Data.OleDb with Jet's text driver, as frmMain.LoadAndCsv.vb (openCSV, stMS) uses
// it to read CSV files. Mono's System.Data.OleDb is not implemented: every member throws
// NotImplementedException, its finalizer too, which kills the process. These classes sit in the
// namespace WellaTec, so the app's code binds to them before its Imports System.Data.OleDb and
// its calls stay as they are. Only the form it uses is read: "SELECT * FROM <file>" from the
// folder named by Data Source, in Shift_JIS (as saveCSV writes), every value as text.
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.IO;
using System.Text;
using System.Text.RegularExpressions;

namespace WellaTec
{
	/// <summary>
	/// Holds the connection string only. The adapter reads the file itself, so there is nothing
	/// to open or release.
	/// </summary>
	public class OleDbConnection : IDisposable
	{
		public string ConnectionString { get; set; }

		public void Dispose()
		{
		}
	}

	public class OleDbDataAdapter : IDisposable
	{
		private readonly string selectCommandText;
		private readonly OleDbConnection selectConnection;

		public OleDbDataAdapter(string selectCommandText, OleDbConnection selectConnection)
		{
			this.selectCommandText = selectCommandText;
			this.selectConnection = selectConnection;
		}

		/// <summary>
		/// Adds the file as a table named "Table" and returns its row count. With HDR=YES (the
		/// driver's default) the first line gives the column names; a blank or repeated name
		/// becomes F and the column's number from 1, as do columns past the first line. Every
		/// column is text (the app always asks IMEX=1), and an empty field is DBNull. Blank lines
		/// are skipped. A missing file throws.
		/// </summary>
		public int Fill(DataSet dataSet)
		{
			DbConnectionStringBuilder builder = new DbConnectionStringBuilder();
			builder.ConnectionString = selectConnection.ConnectionString;
			object folder;
			object extended;
			builder.TryGetValue("Data Source", out folder);
			builder.TryGetValue("Extended Properties", out extended);
			bool header = !Regex.IsMatch(Convert.ToString(extended), @"(^|;)\s*HDR\s*=\s*NO\s*(;|$)", RegexOptions.IgnoreCase);

			Match from = Regex.Match(selectCommandText, @"^\s*SELECT\s+\*\s+FROM\s+(.+?)\s*$", RegexOptions.IgnoreCase);
			if (!from.Success)
			{
				throw new NotSupportedException("Only SELECT * FROM <file> is read: " + selectCommandText);
			}
			// Windows paths and the app's "\name.csv" file names both come with backslashes.
			string path = (Convert.ToString(folder).TrimEnd('\\', '/') + "/" + from.Groups[1].Value.TrimStart('\\', '/')).Replace('\\', '/');

			List<List<string>> records = ReadRecords(File.ReadAllText(path, Encoding.GetEncoding("shift_jis")));

			DataTable table = new DataTable("Table");
			int first = header && records.Count > 0 ? 1 : 0;
			foreach (List<string> record in records)
			{
				while (table.Columns.Count < record.Count)
				{
					int j = table.Columns.Count;
					string name = first == 1 && j < records[0].Count ? records[0][j] : "";
					if (name.Length == 0 || table.Columns.Contains(name))
					{
						name = "F" + (j + 1);
					}
					table.Columns.Add(name, typeof(string));
				}
			}
			for (int i = first; i < records.Count; i++)
			{
				DataRow row = table.NewRow();
				for (int j = 0; j < records[i].Count; j++)
				{
					if (records[i][j].Length > 0)
					{
						row[j] = records[i][j];
					}
				}
				table.Rows.Add(row);
			}
			dataSet.Tables.Add(table);
			return table.Rows.Count;
		}

		public void Dispose()
		{
		}

		/// <summary>
		/// Splits CSV text into records of fields. A quoted field may hold commas, line breaks and
		/// doubled quotes, which stand for one quote.
		/// </summary>
		private static List<List<string>> ReadRecords(string text)
		{
			List<List<string>> records = new List<List<string>>();
			List<string> record = new List<string>();
			StringBuilder field = new StringBuilder();
			bool quoted = false;
			for (int i = 0; i < text.Length; i++)
			{
				char c = text[i];
				if (quoted)
				{
					if (c != '"')
					{
						field.Append(c);
					}
					else if (i + 1 < text.Length && text[i + 1] == '"')
					{
						field.Append(c);
						i++;
					}
					else
					{
						quoted = false;
					}
				}
				else if (c == '"')
				{
					quoted = true;
				}
				else if (c == ',')
				{
					record.Add(field.ToString());
					field.Length = 0;
				}
				else if (c == '\r' || c == '\n')
				{
					if (c == '\r' && i + 1 < text.Length && text[i + 1] == '\n')
					{
						i++;
					}
					EndRecord(records, record, field);
					record = new List<string>();
				}
				else
				{
					field.Append(c);
				}
			}
			EndRecord(records, record, field);
			return records;
		}

		private static void EndRecord(List<List<string>> records, List<string> record, StringBuilder field)
		{
			record.Add(field.ToString());
			field.Length = 0;
			if (record.Count > 1 || record[0].Length > 0)
			{
				records.Add(record);
			}
		}
	}
}
