// Stand-in for the ADODB COM library, which can't be had here: only the members the Hospital
// login calls. It hands on to SQLite (Mono.Data.Sqlite), so the given query runs on a database file.
using System;
using System.Data.Common;
using System.IO;
using Mono.Data.Sqlite;

namespace ADODB
{
    public enum CursorTypeEnum { adOpenUnspecified = -1, adOpenStatic = 3 }

    public enum LockTypeEnum { adLockUnspecified = -1, adLockOptimistic = 3 }

    public enum CommandTypeEnum { adCmdUnknown = 8 }

    public enum CursorLocationEnum { adUseClient = 3 }

    public enum ConnectModeEnum { adModeUnknown = 0 }

    public enum DataTypeEnum { adVarWChar = 202 }

    public enum ParameterDirectionEnum { adParamInput = 1 }

    public class Connection
    {
        internal SqliteConnection Sqlite;

        public string ConnectionString { get; set; }

        // Opens the file of the connection string's Data Source; where that path does not exist
        // (a Windows path), the file of the same name in the program's own folder.
        public void Open(string connectionString, string userID, string password, int options)
        {
            if (connectionString != "")
                ConnectionString = connectionString;
            string path = (string)new DbConnectionStringBuilder { ConnectionString = ConnectionString }["Data Source"];
            if (!File.Exists(path))
                path = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, path.Substring(path.LastIndexOfAny(new[] { '\\', '/' }) + 1));
            if (!File.Exists(path))
                throw new FileNotFoundException("Database not found", path);
            Sqlite = new SqliteConnection("Data Source=" + path);
            Sqlite.Open();
        }

        public void Close()
        {
            Sqlite.Close();
        }
    }

    public class Parameter
    {
        public object Value { get; set; }
    }

    public class Parameters : System.Collections.Generic.List<Parameter>
    {
        public void Append(object parameter)
        {
            Add((Parameter)parameter);
        }
    }

    // A query with ? placeholders, filled in order from Parameters.
    public class Command
    {
        public Connection ActiveConnection { get; set; }

        public string CommandText { get; set; }

        public Parameters Parameters { get; } = new Parameters();

        public Parameter CreateParameter(string name, DataTypeEnum type, ParameterDirectionEnum direction, int size, object value)
        {
            return new Parameter { Value = value };
        }
    }

    public class Field
    {
        public object Value { get; internal set; }
    }

    public class Recordset
    {
        private DbDataReader reader;

        public bool EOF { get; private set; } = true;

        public Field[] Fields { get; private set; }

        public void Open(object source, object activeConnection, CursorTypeEnum cursorType, LockTypeEnum lockType, int options)
        {
            var adoCommand = source as Command;
            var command = adoCommand == null ? new SqliteCommand((string)source, ((Connection)activeConnection).Sqlite)
                : new SqliteCommand(adoCommand.CommandText, adoCommand.ActiveConnection.Sqlite);
            if (adoCommand != null)
                foreach (Parameter parameter in adoCommand.Parameters)
                    command.Parameters.Add(new SqliteParameter { Value = parameter.Value });
            reader = command.ExecuteReader();
            MoveNext();
        }

        public void MoveNext()
        {
            EOF = !reader.Read();
            Fields = new Field[EOF ? 0 : reader.FieldCount];
            for (int i = 0; i < Fields.Length; i++)
                Fields[i] = new Field { Value = reader.GetValue(i) };
        }

        public void Close()
        {
            reader.Dispose();
            EOF = true;
        }
    }
}
