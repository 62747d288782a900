/*
 * Maps 1095-B form objects to SQL Server by passing them as one table-valued parameter.
 * SetConnection must run first, because every public operation calls CheckConnection and throws
 * while no connection is set. Select, Update and Delete keep only the IForm1095B items and index
 * them by Id in a shared dictionary. Select then reads the returned rows and copies their values
 * back into the matching objects. Insert skips the dictionary and splits lists of 1000 or more
 * items into chunks of 500.
 */
using FireFormInterfaces;
using FireFormInterfaces.Forms2024;
using System.Data.SqlClient;
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Data;
using System.Reflection;
using System.Linq;
using System.Linq.Expressions;
namespace RalriTo.Forms2024
{
    [FormType("1095-B")]
    [FormYear(2024)]
    [DataOperations]
    public partial class _1095_B_DatabaseOperations : IDatabaseOperations
    {
        private SqlConnection _connection = null;
        private SqlTransaction _transaction = null;
        Func<string, string> _encrypt = null;
        Func<string, string> _decrypt = null;
        /// <summary>
        /// Maps each Id to its input object so that result rows can be written back; it is rebuilt
        /// by every Select, Update and Delete call.
        /// </summary>
        private Dictionary<long, IForm1095B> _IdDataObjectDict = null;
        public void SetEncryptionMethods(Func<string, string> encrypt, Func<string, string> decrypt)
        {
            _encrypt = encrypt;
            _decrypt = decrypt;
        }

        public void SetConnection(IDatabaseConnection connection)
        {
            // The wrapped objects must be a SqlConnection and a SqlTransaction or null, or the
            // casts throw InvalidCastException.
            _connection = (SqlConnection)connection.Connection;
            _transaction = (SqlTransaction)connection.Transaction;
        }

        public DatabaseOperationResult Select(List<object> dataItems)
        {
            CheckConnection();
            var sql = GetSelectSql();
            FillDictionary(ChangeListType(dataItems));
            return ExecuteData(ChangeListType(dataItems), sql);
        }

        public DatabaseOperationResult Insert(List<object> dataItems)
        {
            CheckConnection();
            var sql = GetInsertSql();
            // Lists of 1000 or more are split; for example, 2300 items become chunks of 500, 500,
            // 500, 500 and 300, run one after another on the same connection and transaction.
            if (dataItems.Count < 1000)
            { return ExecuteSql(ChangeListType(dataItems), sql, _connection, _transaction); }
            var resultBag = new ConcurrentBag<DatabaseOperationResult>();
            var chunks = dataItems.ChunkBy(500);
            foreach (var chunk in chunks)
            {
                resultBag.Add(this.ExecuteSql(ChangeListType(chunk), sql, _connection, _transaction));
            }
            // The first failure the bag yields is returned; otherwise any one of the successful
            // results is returned.
            foreach (var result in resultBag)
            {
                if (result.Success == false)
                    return result;
            }
            resultBag.TryTake(out var returnResult);
            return returnResult;
        }

        public DatabaseOperationResult Update(List<object> dataItems)
        {
            CheckConnection();
            var sql = GetUpdateSql();
            FillDictionary(ChangeListType(dataItems));
            return ExecuteSql(ChangeListType(dataItems), sql, _connection, _transaction);
        }

        public DatabaseOperationResult Delete(List<object> dataItems)
        {
            CheckConnection();
            var sql = GetDeleteSql();
            FillDictionary(ChangeListType(dataItems));
            return ExecuteSql(ChangeListType(dataItems), sql, _connection, _transaction);
        }
        private List<IForm1095B> ChangeListType(List<object> objects)
        {
            var type = typeof(IForm1095B);
            // Items that do not implement IForm1095B are dropped without error, and the same
            // filter is used in ExtractOperableItems.
            return objects.Where(q=>type.IsAssignableFrom(q.GetType())).Select(q=>(IForm1095B)q).ToList();
        }

        
        public List<object> ExtractOperableItems(List<object> objects)
        {
            var type = typeof(IForm1095B);
            return objects.Where(q=>type.IsAssignableFrom(q.GetType())).ToList();
        }
        
        private void CheckConnection()
        {
            if (_connection == null)
                throw new Exception("SetConnection must be called before other methods");
        }

        private void ClearDictionaries()
        {
            // The null-conditional call covers the first use, when no dictionary exists yet.
            _IdDataObjectDict?.Clear();
        }

        private void FillDictionary(List<IForm1095B> dataItems)
        {
            ClearDictionaries();
            // ToDictionary throws ArgumentException if two items share an Id, so every item in one
            // call needs its own Id.
            _IdDataObjectDict = dataItems.ToDictionary(x => x.Id, x => x);
        }
        
        private DatabaseOperationResult ExecuteData(List<IForm1095B> dataItems, string sql)
        {
            if (_connection.State == ConnectionState.Closed)
            {
                _connection.Open();
            }
        
            using (SqlCommand command = new SqlCommand())
            {
                //Associate the connection with the SqlCommand
                if (_transaction != null)
                    command.Transaction = _transaction;
                command.Connection = _connection;
                command.CommandType = CommandType.Text;
                command.CommandText = sql;
                
                var parameterTable = GetDataIntoTableValue(dataItems);
                
                //* Create the table-valued parameter.
                var valuesParameter = new SqlParameter("@rows", SqlDbType.Structured)
                {
                    Value = parameterTable,
                    TypeName = "Forms2024.1095-B_tbl"
                };
                command.Parameters.Add(valuesParameter);
        
                try
                {
                    using (var adapter = new SqlDataAdapter(command))
                    {
                        var returnResultData = new DataSet();
                        // If the command returns no result set, Tables[0] throws, and the catch
                        // below turns that into a failure result.
                        adapter.Fill(returnResultData);
                        var returnResultTable = returnResultData.Tables[0];
        
                        foreach (DataRow row in returnResultTable.Rows)
                        {
                            // Each returned row must carry the Id of an input item; an unknown Id
                            // aborts the loop, and objects filled before that point keep their new
                            // values.
                            var dataObject = FindDataObjectUsingDataRow(row);
                            if (dataObject == null)
                                throw new Exception("Value not found when mapping results");
                            FillObjectFromDataRow(row, dataObject);
                        }
                    }
                    return new DatabaseOperationResult(true, null, "");
                }
                catch (Exception e)
                {
                    // A failure result carries the exception and the SQL text, while a success
                    // result carries an empty string.
                    return new DatabaseOperationResult(false, e, sql);
                }
            }
        }

        private IForm1095B FindDataObjectUsingDataRow(DataRow row)
        {
            // The Id column must hold a long (bigint) value, or the unboxing cast throws
            // InvalidCastException.
            if (_IdDataObjectDict.ContainsKey((long)row["Id"]))
            {
                return _IdDataObjectDict[(long)row["Id"]];
            }

            return null;
        }
    }
}
