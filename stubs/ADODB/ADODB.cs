// Stand-in for the ADODB library: ADO over the Jet OLE DB provider can't be had here (no COM, no
// Jet), so these classes do the same work on an SQLite file through Mono.Data.Sqlite. Only the
// members that the program calls are here.
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace ADODB
{
    public enum CursorTypeEnum { adOpenForwardOnly = 0, adOpenKeyset = 1, adOpenDynamic = 2 }

    public enum LockTypeEnum { adLockReadOnly = 1, adLockOptimistic = 3 }

    public enum CursorLocationEnum { adUseServer = 2 }

    public class Connection
    {
        public string ConnectionString { get; set; }
        public CursorLocationEnum CursorLocation { get; set; }
        internal SqliteConnection Sqlite;
        internal readonly List<Recordset> Aperti = new List<Recordset>();

        /// <summary>
        /// Opens the file named by the Data Source of the connection string; its other parts
        /// (provider, mode, password) are Jet's and are ignored. As with Jet, a missing file fails.
        /// </summary>
        public void Open()
        {
            var parti = new DbConnectionStringBuilder { ConnectionString = ConnectionString };
            var sqlite = new SqliteConnectionStringBuilder { DataSource = (string)parti["Data Source"], FailIfMissing = true };
            Sqlite = new SqliteConnection(sqlite.ConnectionString);
            Sqlite.Open();
        }

        /// <summary>As in ADO, the recordsets still open on the connection are closed with it.</summary>
        public void Close()
        {
            foreach (var aperto in Aperti.ToArray())
                aperto.Close();
            Sqlite.Close();
        }

        public void Execute(string CommandText)
        {
            using (var comando = new SqliteCommand(Jet.InSqlite(CommandText), Sqlite))
                comando.ExecuteNonQuery();
        }
    }

    /// <summary>
    /// The rows of a query, read at Open; AddNew and changed fields are written back by Update.
    /// </summary>
    public class Recordset
    {
        Connection Connessione;
        SqliteDataAdapter Adattatore;
        SqliteCommandBuilder Costruttore;
        DataTable Tabella;
        int Posizione;

        public void Open(object Source, object ActiveConnection, CursorTypeEnum CursorType, LockTypeEnum LockType)
        {
            Connessione = (Connection)ActiveConnection;
            Adattatore = new SqliteDataAdapter(Jet.InSqlite((string)Source), Connessione.Sqlite);
            // The builder hooks itself to the adapter and makes the INSERT and UPDATE that Update runs.
            Costruttore = new SqliteCommandBuilder(Adattatore);
            Tabella = new DataTable();
            Adattatore.Fill(Tabella);
            Posizione = 0;
            Connessione.Aperti.Add(this);
        }

        public bool EOF
        {
            get { return Posizione >= Tabella.Rows.Count; }
        }

        public Fields Fields
        {
            get { return new Fields(Tabella.Rows[Posizione]); }
        }

        public void AddNew()
        {
            Tabella.Rows.Add(Tabella.NewRow());
            Posizione = Tabella.Rows.Count - 1;
        }

        public void Update()
        {
            Adattatore.Update(Tabella);
        }

        public void MoveNext()
        {
            Posizione++;
        }

        /// <summary>Releases the statements that hold the database file open.</summary>
        public void Close()
        {
            Costruttore.Dispose();
            Adattatore.SelectCommand.Dispose();
            Adattatore.Dispose();
            Connessione.Aperti.Remove(this);
            Adattatore = null;
            Tabella = null;
        }
    }

    public class Fields
    {
        readonly DataRow Riga;

        internal Fields(DataRow riga)
        {
            Riga = riga;
        }

        public Field this[string Name]
        {
            get { return new Field(Riga, Name); }
        }
    }

    public class Field
    {
        readonly DataRow Riga;
        readonly string Nome;

        internal Field(DataRow riga, string nome)
        {
            Riga = riga;
            Nome = nome;
        }

        /// <summary>A NULL reads as DBNull.Value; Nothing or DBNull writes a NULL.</summary>
        public object Value
        {
            get { return Riga[Nome]; }
            set { Riga[Nome] = value ?? DBNull.Value; }
        }
    }

    /// <summary>The two Jet forms that the program's SQL uses, in the form SQLite takes.</summary>
    static class Jet
    {
        public static string InSqlite(string sql)
        {
            sql = Regex.Replace(sql, @"^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase);
            var top = Regex.Match(sql, @"^\s*SELECT\s+TOP\s+(\d+)\s+(.*)$", RegexOptions.IgnoreCase | RegexOptions.Singleline);
            return top.Success ? "SELECT " + top.Groups[2].Value + " LIMIT " + top.Groups[1].Value : sql;
        }
    }
}
