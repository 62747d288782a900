/*
 * Tests for _1095_B_DatabaseOperations, run through a subclass that fixes the column list of the
 * table type and reaches non-public instance methods by reflection. Connected() gives each test a
 * connection holder and a pair of encryption functions that undo each other. The tests check four
 * things: the generated SQL text, the table-valued parameter built from forms, reading a row back
 * into a form, and the guard that requires SetConnection before any operation.
 */
using System.Data;
using System.Data.SqlClient;
using System.Reflection;

public class DatabaseOperationsTests
{
    class SqlConnectionHolder : IDatabaseConnection
    {
        public object Connection { get; set; }
        public object Transaction { get; set; }
    }

    class Operations : _1095_B_DatabaseOperations
    {
        /// <summary>
        /// Only schema "Forms2024" with table type "1095-B_tbl" gets a column list; any other pair
        /// gets null.
        /// </summary>
        protected override List<string> GetTableParameterColumnNames(string schema, string tableType) =>
            schema == "Forms2024" && tableType == "1095-B_tbl" ? new List<string> { "Id", "Void_", "SSN_TIN_", "SSN_TIN__enc", "Jan5_", "Covered_DOB1_" } : null;
        /// <summary>
        /// Looks up the method by name on the base type with NonPublic | Instance and invokes it on
        /// this instance. A wrong name makes GetMethod return null, and a wrong T fails the cast.
        /// </summary>
        public T Call<T>(string method, params object[] args) =>
            (T)typeof(_1095_B_DatabaseOperations).GetMethod(method, BindingFlags.NonPublic | BindingFlags.Instance).Invoke(this, args);
    }

    static Operations Connected()
    {
        var operations = new Operations();
        operations.SetConnection(new SqlConnectionHolder { Connection = new SqlConnection("Data Source=127.0.0.1;Initial Catalog=FireForm") });
        // Encryption prefixes "enc:" and decryption drops the first four characters, so
        // "enc:987-65-4321" reads back as "987-65-4321".
        operations.SetEncryptionMethods(s => "enc:" + s, s => s.Substring(4));
        return operations;
    }

    [Fact]
    public void SqlTextCoversTheTableTypesColumns()
    {
        var operations = Connected();
        // Every statement joins the target alias a to the @rows parameter on Id. UPDATE leaves Id
        // out of its SET list because Id is the join key.
        Assert.Equal("SELECT a.[Id], a.[Void_], a.[Covered_DOB1_], a.[Jan5_], a.[SSN_TIN_], a.[SSN_TIN__enc] FROM [Forms2024].[1095-B] a INNER JOIN @rows b ON a.[Id] = b.Id", operations.Call<string>("GetSelectSql"));
        Assert.Equal("INSERT INTO [Forms2024].[1095-B] ([Id], [Void_], [Covered_DOB1_], [Jan5_], [SSN_TIN_], [SSN_TIN__enc]) SELECT [Id], [Void_], [Covered_DOB1_], [Jan5_], [SSN_TIN_], [SSN_TIN__enc] FROM @rows", operations.Call<string>("GetInsertSql"));
        Assert.Equal("UPDATE a SET a.[Void_] = b.[Void_], a.[Covered_DOB1_] = b.[Covered_DOB1_], a.[Jan5_] = b.[Jan5_], a.[SSN_TIN_] = b.[SSN_TIN_], a.[SSN_TIN__enc] = b.[SSN_TIN__enc] FROM [Forms2024].[1095-B] a INNER JOIN @rows b ON a.[Id] = b.Id", operations.Call<string>("GetUpdateSql"));
        Assert.Equal("DELETE a FROM [Forms2024].[1095-B] a INNER JOIN @rows b ON a.[Id] = b.Id", operations.Call<string>("GetDeleteSql"));
    }

    [Fact]
    public void RowsParameterEncryptsTaxIdsAndKeepsNulls()
    {
        var form = Forms.Good();
        form.EmployeeCoveredJanuary = true;
        var table = Connected().Call<DataTable>("GetDataIntoTableValue", new List<IForm1095B> { form });
        Assert.Equal(new[] { "Id", "Void_", "SSN_TIN_", "SSN_TIN__enc", "Jan5_", "Covered_DOB1_" }, table.Columns.Cast<DataColumn>().Select(c => c.ColumnName));
        var row = table.Rows.Cast<DataRow>().Single();
        // Id 7 is stored as the string "7" and a null Void_ becomes DBNull. The plain tax-id
        // column holds "", while its _enc twin holds the encrypted value. The bool is stored as
        // bool.TrueString.
        Assert.Equal("7", row["Id"]);
        Assert.Equal(DBNull.Value, row["Void_"]);
        Assert.Equal("", row["SSN_TIN_"]);
        Assert.Equal("enc:123-45-6789", row["SSN_TIN__enc"]);
        Assert.Equal(bool.TrueString, row["Jan5_"]);
    }

    [Fact]
    public void ReadRowFallsBackToTheDecryptedColumn()
    {
        var table = new DataTable();
        table.Columns.Add("Id", typeof(long));
        table.Columns.Add("Void_", typeof(bool));
        table.Columns.Add("SSN_TIN_", typeof(string));
        table.Columns.Add("SSN_TIN__enc", typeof(string));
        table.Columns.Add("Jan5_", typeof(bool));
        table.Columns.Add("Covered_DOB1_", typeof(DateTime));
        // The plain SSN_TIN_ value is a single space, so FillObjectFromDataRow has to take the
        // decrypted SSN_TIN__enc value. The DBNull in Void_ comes back as null.
        table.Rows.Add(9L, DBNull.Value, " ", "enc:987-65-4321", true, new DateTime(1990, 5, 1));
        var form = new Form1095B();
        Connected().Call<object>("FillObjectFromDataRow", table.Rows[0], form);
        Assert.Equal(9, form.Id);
        Assert.Equal("987-65-4321", form.SsnTin);
        Assert.True(form.EmployeeCoveredJanuary);
        Assert.Equal(new DateTime(1990, 5, 1), form.Covered_DOB1_);
        Assert.Null(form.Void_);
    }

    [Fact]
    public void OperationsNeedAConnection()
    {
        // No SetConnection call is made here, so Select throws a plain Exception with this
        // message.
        var error = Assert.Throws<Exception>(() => new Operations().Select(new List<object> { Forms.Good() }));
        Assert.Equal("SetConnection must be called before other methods", error.Message);
    }
}
