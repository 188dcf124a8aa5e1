// Stand-in for ADODB (Microsoft ActiveX Data Objects) Recordset, Fields and Field: a forward
// cursor over the rows of a System.Data.DataTable, with the members
// 014_TeltalixInfra/src/Persist/BD/Vb6Compat/Ado.vb reads (EOF, Fields.Count, Fields(i).Name,
// Fields(i).Value, MoveNext).
using System;
using System.Data;

namespace ADODB
{
    /// <summary>
    /// Walks a DataTable's rows forward only; Fields and Field are new wrappers that read the
    /// current row. Past the last row, this stub throws InvalidOperationException, where ADO
    /// through interop raises a COMException.
    /// </summary>
    public class Recordset
    {
        private readonly DataTable table;
        private int position;

        public Recordset(DataTable table)
        {
            if (table == null) throw new ArgumentNullException("table");
            this.table = table;
        }

        public bool EOF
        {
            get { return position >= table.Rows.Count; }
        }

        public Fields Fields
        {
            get { return new Fields(this); }
        }

        public void MoveNext()
        {
            if (EOF) throw new InvalidOperationException("Either BOF or EOF is True.");
            position++;
        }

        internal DataTable Table
        {
            get { return table; }
        }

        internal DataRow CurrentRow
        {
            get
            {
                if (EOF) throw new InvalidOperationException("Either BOF or EOF is True.");
                return table.Rows[position];
            }
        }
    }

    public class Fields
    {
        private readonly Recordset recordset;

        internal Fields(Recordset recordset)
        {
            this.recordset = recordset;
        }

        public int Count
        {
            get { return recordset.Table.Columns.Count; }
        }

        // By position (number) or by column name.
        public Field this[object index]
        {
            get
            {
                DataColumn column = index is string ? recordset.Table.Columns[(string)index] : recordset.Table.Columns[Convert.ToInt32(index)];
                if (column == null) throw new IndexOutOfRangeException("Item cannot be found in the collection.");
                return new Field(recordset, column);
            }
        }
    }

    public class Field
    {
        private readonly Recordset recordset;
        private readonly DataColumn column;

        internal Field(Recordset recordset, DataColumn column)
        {
            this.recordset = recordset;
            this.column = column;
        }

        public string Name
        {
            get { return column.ColumnName; }
        }

        public object Value
        {
            get { return recordset.CurrentRow[column]; }
        }
    }
}
