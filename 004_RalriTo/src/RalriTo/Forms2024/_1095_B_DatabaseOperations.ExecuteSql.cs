/*
 * Sends a list of 1095-B records to a stored procedure as one table-valued parameter, enlisting in
 * the caller's transaction when one is given. A failing execution is returned as an unsuccessful
 * result carrying the exception and procedure name instead of being thrown.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using FireFormInterfaces;

namespace RalriTo.Forms2024;

public partial class _1095_B_DatabaseOperations : IDatabaseOperations
{
    private DatabaseOperationResult ExecuteSql(List<IForm1095B> dataItems, string sql, SqlConnection connection, SqlTransaction? transaction)
    {
        // Only a Closed connection is opened here, and it is left open afterwards for the caller
        // to manage.
        if (connection.State == ConnectionState.Closed)
        {
            connection.Open();
        }

        using (var command = new SqlCommand())
        {
            if (transaction != null) command.Transaction = transaction;
            command.Connection = connection;
            command.CommandType = CommandType.StoredProcedure;
            command.CommandText = sql;
            var rows = GetDataIntoTableValue(dataItems);
            SqlParameter parameter = new SqlParameter("@rows", SqlDbType.Structured);
            parameter.Value = rows;
            // The server resolves the structured parameter by this table type name, so the rows'
            // columns must match that type.
            parameter.TypeName = "Forms2024.1095-B_tbl";
            command.Parameters.Add(parameter);

            // Only errors from executing the command are caught; a failure to open the connection
            // or build the rows still propagates.
            try
            {
                command.ExecuteNonQuery();
                return new DatabaseOperationResult(true, null, "");
            }
            catch (Exception ex)
            {
                return new DatabaseOperationResult(false, ex, sql);
            }
        }
    }
}
