/*
 * Builds in code the schema of a two-table DataSet. Entry rows carry a hidden auto-increment
 * Entry_Id key, and Detail rows link to their entry through a nested relation on that key. Because
 * the relation is nested and both Entry_Id columns are hidden, ReadXml and WriteXml treat Detail
 * elements as children of their Entry element, and Entry_Id never appears in the XML.
 * EntryDataTable makes the Entry table create EntryRow objects, whose properties give typed reads
 * of its columns.
 */
using System;
using System.Data;

namespace XLoggerWrapperLogDataBase
{
    /// <summary>
    /// Typed DataSet for the files XmlLoggerFormatter writes: a LoggerDatabase root of Entry
    /// elements, each with nested Detail elements of Name and Value.
    /// </summary>
    public class LoggerDatabase : DataSet
    {
        public LoggerDatabase()
        {
            DataSetName = "LoggerDatabase";
            // ReadXml maps elements onto these tables only when they carry this namespace, which
            // is why the test files write it as xmlns.
            Namespace = "http://tempuri.org/LoggerDatabase.xsd";
            EntryDataTable entry = new EntryDataTable();
            DataTable detail = new DataTable("Detail");
            detail.Columns.Add("Name");
            detail.Columns.Add("Value");
            detail.Columns.Add("Entry_Id", typeof(int)).ColumnMapping = MappingType.Hidden;
            Tables.Add(entry);
            Tables.Add(detail);
            // Both tables must already be in Tables, or adding a relation between their columns
            // throws.
            Relations.Add("Entry_Detail", entry.Columns["Entry_Id"], detail.Columns["Entry_Id"]).Nested = true;
        }

        public EntryDataTable Entry
        {
            get { return (EntryDataTable)Tables["Entry"]; }
        }

        public DataTable Detail
        {
            get { return Tables["Detail"]; }
        }

        public class EntryDataTable : DataTable
        {
            public EntryDataTable() : base("Entry")
            {
                Columns.Add("Id", typeof(int));
                Columns.Add("Type");
                Columns.Add("Message");
                Columns.Add("Time", typeof(DateTime));
                Columns.Add("SourceMethod");
                // AutoIncrement gives each new entry a distinct key, starting at 0, so details
                // read with an entry can be matched back to it.
                DataColumn key = Columns.Add("Entry_Id", typeof(int));
                key.AutoIncrement = true;
                key.ColumnMapping = MappingType.Hidden;
            }

            /// <summary>
            /// This override and GetRowType make Rows hold EntryRow objects, so callers can cast
            /// rows to EntryRow.
            /// </summary>
            protected override DataRow NewRowFromBuilder(DataRowBuilder builder)
            {
                return new EntryRow(builder);
            }

            protected override Type GetRowType()
            {
                return typeof(EntryRow);
            }
        }

        public class EntryRow : DataRow
        {
            internal EntryRow(DataRowBuilder builder) : base(builder)
            {
            }

            /// <summary>
            /// A column with no value holds DBNull, and these casts then throw
            /// InvalidCastException.
            /// </summary>
            public int Id
            {
                get { return (int)this["Id"]; }
            }

            public string Type
            {
                get { return (string)this["Type"]; }
            }

            public string Message
            {
                get { return (string)this["Message"]; }
            }

            public DateTime Time
            {
                get { return (DateTime)this["Time"]; }
            }

            public string SourceMethod
            {
                get { return (string)this["SourceMethod"]; }
            }
        }
    }
}
