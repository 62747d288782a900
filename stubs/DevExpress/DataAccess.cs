// Stand-in for DevExpress (not the vendor's code): DevExpress.DataAccess members used by 005's report designers.
using System.ComponentModel;
using DevExpress.DataAccess.ConnectionParameters;
using DevExpress.Utils;

namespace DevExpress.DataAccess.ConnectionParameters
{
    public class CustomStringConnectionParameters
    {
        public string ConnectionString { get; set; }
    }
}

namespace DevExpress.DataAccess.Sql
{
    public class SqlDataSource : Component
    {
        public SqlDataSource(IContainer container) { container?.Add(this); }
        public string Name { get; set; }
        public string ConnectionName { get; set; }
        public CustomStringConnectionParameters ConnectionParameters { get; set; }
        public string ResultSchemaSerializable { get; set; }
        public ItemCollection<SqlQuery> Queries { get; } = new ItemCollection<SqlQuery>();
    }

    public abstract class SqlQuery
    {
        public string Name { get; set; }
    }

    public class CustomSqlQuery : SqlQuery
    {
        public string Sql { get; set; }
    }

    public class SelectQuery : SqlQuery
    {
        public ItemCollection<Column> Columns { get; } = new ItemCollection<Column>();
        public ItemCollection<Table> Tables { get; } = new ItemCollection<Table>();
    }

    public class Table
    {
        public string Name { get; set; }
        public string MetaSerializable { get; set; }
    }

    public class Column
    {
        public ColumnExpression Expression { get; set; }
    }

    public class ColumnExpression
    {
        public string ColumnName { get; set; }
        public Table Table { get; set; }
    }
}
