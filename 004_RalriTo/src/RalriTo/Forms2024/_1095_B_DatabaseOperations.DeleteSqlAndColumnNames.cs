/*
 * Holds the DELETE text for [Forms2024].[1095-B] and a catalog query that lists a table type's
 * columns, both run on the class's shared _connection and _transaction.
 */
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using FireFormInterfaces;

namespace RalriTo.Forms2024;

public partial class _1095_B_DatabaseOperations : IDatabaseOperations
{
    private string GetDeleteSql() => "DELETE a FROM [Forms2024].[1095-B] a INNER JOIN @rows b ON a.[Id] = b.Id";

    /// <summary>
    /// The server's columns of the table type, in its column order.
    /// </summary>
    protected virtual List<string> GetTableParameterColumnNames(string schema, string tableType)
    {
        // Opens only a closed connection and leaves it open afterwards.
        if (_connection.State == ConnectionState.Closed)
            _connection.Open();
        using var command = new SqlCommand("SELECT c.name FROM sys.table_types t INNER JOIN sys.columns c ON c.object_id = t.type_table_object_id WHERE t.schema_id = SCHEMA_ID(@schema) AND t.name = @tableType ORDER BY c.column_id", _connection, _transaction);
        command.Parameters.AddWithValue("@schema", schema);
        command.Parameters.AddWithValue("@tableType", tableType);
        var names = new List<string>();
        using var reader = command.ExecuteReader();
        while (reader.Read())
            names.Add(reader.GetString(0));
        return names;
    }
}
