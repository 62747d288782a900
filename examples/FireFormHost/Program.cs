// The host's part for the 004 plug-in: find its classes by attribute, fill a form from CSV, validate, print to PDF, run the database operations.
using System;
using System.Collections.Generic;
using System.Data.SqlClient;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Reflection;
using FireFormInterfaces;

class SqlDatabaseConnection : IDatabaseConnection
{
    public object Connection { get; set; }
    public object Transaction { get; set; }
}

static class Program
{
    static int Main(string[] args)
    {
        if (args.Length < 3)
        {
            Console.WriteLine("usage: FireFormHost.exe <RalriTo.dll> <form.csv> <output folder> [SQL Server connection string]");
            return 2;
        }
        // Keeps only the types marked as form type 1095-B for year 2024. A type that lacks either
        // attribute gets null from the ?. operator and is dropped.
        var types = Assembly.LoadFrom(args[0]).GetTypes()
            .Where(t => t.GetCustomAttribute<FormTypeAttribute>()?.FormType == "1095-B" && t.GetCustomAttribute<FormYearAttribute>()?.Year == 2024).ToList();
        // Single throws unless exactly one filtered type carries DataObjectAttribute, and the next
        // line does the same for DataOperationsAttribute. A plug-in with none or with two such
        // types stops the run before any work.
        var formType = types.Single(t => t.GetCustomAttribute<DataObjectAttribute>() != null);
        var operationsType = types.Single(t => t.GetCustomAttribute<DataOperationsAttribute>() != null);

        var form = Activator.CreateInstance(formType);
        // The first CSV line is taken as a header and skipped, and blank lines are skipped too.
        // Each other line holds a property name and its value.
        foreach (var line in File.ReadAllLines(args[1]).Skip(1).Where(l => l.Trim() != ""))
        {
            // Splitting into at most two parts keeps any later commas in the value, so "Name,
            // Smith, Jr." gives "Name" and " Smith, Jr.". A line with no comma has only one cell,
            // so cells[1] throws, and a name that is not a property makes GetProperty return null.
            var cells = line.Split(new[] { ',' }, 2);
            var property = formType.GetProperty(cells[0].Trim());
            // ChangeType cannot target Nullable<T>, so an int? property is filled by converting to
            // int. The invariant culture makes "1.5" parse the same way on every machine.
            var kind = Nullable.GetUnderlyingType(property.PropertyType) ?? property.PropertyType;
            property.SetValue(form, Convert.ChangeType(cells[1].Trim(), kind, CultureInfo.InvariantCulture));
        }
        // The form type must implement IFormValidation, or this cast throws.
        var validation = ((IFormValidation)form).Validate();
        Console.WriteLine($"Validate: success={validation.Success} {validation.Json}");

        Directory.CreateDirectory(args[2]);
        foreach (var printerType in types.Where(t => t.GetCustomAttribute<PrintAttribute>() != null))
        {
            // Each printer writes to a file named after its template in the output folder, so two
            // printers with the same template overwrite each other.
            var path = Path.Combine(args[2], printerType.GetCustomAttribute<PrintAttribute>().TemplateFile);
            using (var pdf = ((IPrint)Activator.CreateInstance(printerType)).PrintToPDF(new List<object> { form }, new PrintParameters()))
            using (var file = File.Create(path))
                pdf.CopyTo(file);
            Console.WriteLine($"{printerType.Name}: {path}");
        }

        // Database work runs only when a fourth argument gives a connection string.
        if (args.Length > 3)
        {
            using var connection = new SqlConnection(args[3]);
            connection.Open();
            using var transaction = connection.BeginTransaction();
            var operations = (IDatabaseOperations)Activator.CreateInstance(operationsType);
            operations.SetConnection(new SqlDatabaseConnection { Connection = connection, Transaction = transaction });
            var items = new List<object> { form };
            // Insert, Select, Update and Delete run in that order on the same one-item list, all
            // inside the one transaction. A result with Success false is only printed, and the
            // loop goes on.
            foreach (var (name, run) in new (string, Func<List<object>, DatabaseOperationResult>)[] { ("Insert", operations.Insert), ("Select", operations.Select), ("Update", operations.Update), ("Delete", operations.Delete) })
            {
                var result = run(items);
                Console.WriteLine($"{name}: success={result.Success} {result.Exception?.Message}");
            }
            // Commit runs only after all four operations. If one of them throws, disposing the
            // uncommitted SqlTransaction rolls the work back.
            transaction.Commit();
        }
        return 0;
    }
}
