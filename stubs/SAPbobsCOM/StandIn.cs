// A stand-in for the ERP's DI API, for runs and tests here: what it keeps of what the plug-in added, its keys,
// its access to the company database (the SQL Server stand-in's SQLite file), and the value store its objects share.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using Mono.Data.Sqlite;

[assembly: AssemblyVersion("9.0.0.0")]
namespace SAPbobsCOM
{
	/// <summary>What the plug-in added or updated, for tests to read back.</summary>
	public static class StandIn
	{
		/// <summary>By object type (a BoObjectTypes name such as "oInvoices", "Deposits", or a general service's
		/// code), then by key as GetNewObjectCode gives it: a copy of the object as it was added or last updated.</summary>
		public static readonly Dictionary<string, Dictionary<string, object>> Objects = new Dictionary<string, Dictionary<string, object>>();
		static readonly Dictionary<string, int> LastKeys = new Dictionary<string, int>();

		public static Dictionary<string, object> Added(string type)
		{
			lock (Objects)
			{
				if (!Objects.TryGetValue(type, out var d)) Objects[type] = d = new Dictionary<string, object>();
				return d;
			}
		}

		public static void Clear()
		{
			lock (Objects) { Objects.Clear(); LastKeys.Clear(); }
		}

		internal static void Keep(string type, object key, object value)
		{
			lock (Objects) Added(type)[Convert.ToString(key)] = value;
		}

		internal static object Find(string type, object key)
		{
			lock (Objects) return Added(type).TryGetValue(Convert.ToString(key), out var v) ? v : null;
		}

		/// <summary>The next key of an object type; at least one above <paramref name="taken"/>.</summary>
		internal static int NextKey(string type, int taken = 0)
		{
			lock (Objects)
			{
				LastKeys.TryGetValue(type, out var last);
				return LastKeys[type] = Math.Max(last, taken) + 1;
			}
		}

		internal static object Scalar(string db, string sql, params object[] args)
		{
			using (var c = new SqliteConnection("Data Source=" + db))
			{
				c.Open();
				var cmd = c.CreateCommand();
				cmd.CommandText = sql;
				for (int i = 0; i < args.Length; i++) cmd.Parameters.AddWithValue("@p" + i, args[i]);
				return cmd.ExecuteScalar();
			}
		}

		internal static COMException Error(string msg) => new COMException(msg, -1);
	}

	/// <summary>Values of a DI object by member name, one dictionary per line (a header has one line).</summary>
	public abstract class Record
	{
		public List<Dictionary<string, object>> Rows = new List<Dictionary<string, object>> { new Dictionary<string, object>() };
		public int Line;

		protected T G<T>([CallerMemberName] string n = null) => Rows[Line].TryGetValue(n, out var v) ? (T)v : default(T);
		protected void S(object v, [CallerMemberName] string n = null) => Rows[Line][n] = v;
		protected T Make<T>(T v, [CallerMemberName] string n = null) { Rows[Line][n] = v; return v; }
		public UserFields UserFields => G<UserFields>() ?? Make<UserFields>(new UserFieldsClass());

		/// <summary>Whether some line has a non-empty, non-zero value under one of the names.</summary>
		internal bool Filled(params string[] names) =>
			Rows.Any(r => names.Any(n => r.TryGetValue(n, out var v) && v != null && !"".Equals(v) && !0.Equals(v)));

		public Record Copy()
		{
			var c = (Record)MemberwiseClone();
			c.Rows = Rows.Select(r => r.ToDictionary(k => k.Key, k => k.Value is Record x ? x.Copy() : k.Value)).ToList();
			return c;
		}
	}

	/// <summary>A line collection: a new object holds one line; Add appends one and makes it current.</summary>
	public abstract class Lines : Record
	{
		public void Add() { Rows.Add(new Dictionary<string, object>()); Line = Rows.Count - 1; }

		public void SetCurrentLine(int LineNum)
		{
			if (LineNum < 0 || LineNum >= Rows.Count) throw StandIn.Error("Line " + LineNum + " does not exist");
			Line = LineNum;
		}
	}

	public class UserFieldsClass : Record, IUserFields, UserFields
	{
		public Fields Fields => new FieldsClass { Owner = this };
	}

	public class FieldsClass : IFields, Fields
	{
		internal UserFieldsClass Owner;
		public Field Item(object Index) => new FieldClass { Owner = Owner, Name = Convert.ToString(Index) };
	}

	/// <summary>A user field; it takes any name, reads "" until set, and refuses a null value as the ERP does.</summary>
	public class FieldClass : IField, Field
	{
		internal UserFieldsClass Owner;
		internal string Name;

		public object Value
		{
			get => Owner.Rows[0].TryGetValue(Name, out var v) ? v : "";
			set
			{
				if (value == null || value is DBNull) throw StandIn.Error("Invalid value for field '" + Name + "'");
				Owner.Rows[0][Name] = value;
			}
		}
	}
}
