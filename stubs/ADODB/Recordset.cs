// Stand-in for ADODB.Recordset, Fields and Field (COM) handing the work to MySqlConnector: the rows
// are read whole into memory on Open (a client cursor), and walked forward. Errors follow ADODB's:
// a closed recordset, a field read at EOF/BOF and an unknown field name throw.
using System;
using System.Collections.Generic;
using MySqlConnector;

namespace ADODB
{
    public class Recordset
    {
        private string[] names;
        private readonly List<object[]> rows = new List<object[]>();
        private int position;

        public int State => names != null ? (int)ObjectStateEnum.adStateOpen : (int)ObjectStateEnum.adStateClosed;
        public bool EOF => Rows().Count == 0 || position >= rows.Count;
        public bool BOF => Rows().Count == 0;
        /// <summary>
        /// This is always the loaded row count, where ADODB gives -1 for cursors that cannot count
        /// their rows.
        /// </summary>
        public int RecordCount => Rows().Count;
        public Fields Fields { get { Rows(); return new Fields(this); } }

        /// <summary>
        /// CursorType, LockType and Options are ignored, and every open loads all rows into memory.
        /// ActiveConnection must be a Connection object here, while ADODB also accepts a connection
        /// string in that place.
        /// </summary>
        public void Open(object Source = null, object ActiveConnection = null,
            CursorTypeEnum CursorType = CursorTypeEnum.adOpenUnspecified,
            LockTypeEnum LockType = LockTypeEnum.adLockUnspecified, int Options = -1)
        {
            if (names != null) throw new InvalidOperationException("ADODB: the recordset is already open");
            if (Source is Command command)
                command.Run(this);
            else if (ActiveConnection is Connection connection)
                connection.Run(Convert.ToString(Source), null, this);
            else
                throw new InvalidOperationException("ADODB: no connection to open the recordset on");
        }

        public void Close()
        {
            Rows();
            names = null;
            rows.Clear();
        }

        public void MoveNext()
        {
            if (EOF) throw NoCurrentRecord();
            position++;
        }

        public void MoveFirst()
        {
            if (BOF) throw NoCurrentRecord();
            position = 0;
        }

        internal void Load(MySqlDataReader reader)
        {
            var loaded = new string[reader.FieldCount];
            for (int i = 0; i < loaded.Length; i++) loaded[i] = reader.GetName(i);
            while (reader.Read())
            {
                var row = new object[loaded.Length];
                reader.GetValues(row);
                rows.Add(row);
            }
            names = loaded;
            position = 0;
        }

        internal string[] Names => names;

        internal object Current(int column)
        {
            if (EOF) throw NoCurrentRecord();
            return rows[position][column];
        }

        private List<object[]> Rows()
        {
            if (names == null) throw Closed();
            return rows;
        }

        internal static Exception Closed() =>
            new InvalidOperationException("ADODB: the recordset or connection is closed");

        private static Exception NoCurrentRecord() =>
            new InvalidOperationException("ADODB: no current row (BOF or EOF)");
    }

    public class RecordsetClass : Recordset { }

    public class Fields
    {
        private readonly Recordset owner;

        internal Fields(Recordset owner) { this.owner = owner; }

        public int Count => owner.Names.Length;

        // The default member: Fields("X"), Fields(0), Fields.Item("X") and Fields!X in VB.
        public Field this[object Index]
        {
            get
            {
                string[] names = owner.Names;
                int column = -1;
                if (Index is string name)
                    column = Array.FindIndex(names, n => string.Equals(n, name, StringComparison.OrdinalIgnoreCase));
                else if (Index != null)
                    column = Convert.ToInt32(Index);
                if (column < 0 || column >= names.Length)
                    throw new IndexOutOfRangeException("ADODB: no field " + Index);
                return new Field(owner, column, names[column]);
            }
        }
    }

    public class Field
    {
        private readonly Recordset owner;
        private readonly int column;

        internal Field(Recordset owner, int column, string name)
        {
            this.owner = owner;
            this.column = column;
            Name = name;
        }

        public string Name { get; }

        // NULL comes back as DBNull, as from ADODB.
        public object Value => owner.Current(column);
    }
}
