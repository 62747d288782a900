// Stand-in for the FireForm host SDK (FireFormInterfaces), written from 004's calls: only the members 004 uses.
using System;
using System.Collections.Generic;
using System.Linq;
using FireFormPDF;

namespace FireFormInterfaces
{
    [AttributeUsage(AttributeTargets.Class)] public class FormTypeAttribute : Attribute { public FormTypeAttribute(string formType) => FormType = formType; public string FormType { get; } }
    [AttributeUsage(AttributeTargets.Class)] public class FormYearAttribute : Attribute { public FormYearAttribute(int year) => Year = year; public int Year { get; } }
    [AttributeUsage(AttributeTargets.Class)] public class PrintAttribute : Attribute { public PrintAttribute(string templateFile) => TemplateFile = templateFile; public string TemplateFile { get; } }
    [AttributeUsage(AttributeTargets.Class)] public class DataOperationsAttribute : Attribute { }
    [AttributeUsage(AttributeTargets.Class)] public class DataObjectAttribute : Attribute { }
    [AttributeUsage(AttributeTargets.Class)] public class DataOperationClassAttribute : Attribute { public DataOperationClassAttribute(Type operationClass) => OperationClass = operationClass; public Type OperationClass { get; } }

    public interface IId { long Id { get; set; } }
    public interface I_1042_S { }
    public interface IFormValidation { ValidationResult Validate(); }

    public class ValidationResult
    {
        public ValidationResult(long id, bool success, string json) { Id = id; Success = success; Json = json; }
        public long Id { get; }
        public bool Success { get; }
        public string Json { get; }
    }

    public class ValidatorResult
    {
        public ValidatorResult(bool result, string message, string fieldName) { Result = result; Message = message; FieldName = fieldName; }
        public bool Result { get; }
        public string Message { get; }
        public string FieldName { get; }
    }

    public interface IFireFormPayer
    {
        string TinNumber { get; set; }
        string Name { get; set; }
        string StreetAddress { get; set; }
        string StreetAddress2 { get; set; }
        string City { get; set; }
        string State { get; set; }
        string Country { get; set; }
        string PostalCode { get; set; }
        string PhoneNumber { get; set; }
        string Email { get; set; }
    }

    public interface IFireFormRecipient
    {
        string TinNumber { get; set; }
        string FirstName { get; set; }
        string MiddleName { get; set; }
        string LastName { get; set; }
        string Suffix { get; set; }
        string StreetAddress1 { get; set; }
        string StreetAddress2 { get; set; }
        string City { get; set; }
        string State { get; set; }
        string Country { get; set; }
        string PostalCode { get; set; }
        string PhoneNumber { get; set; }
        string Email { get; set; }
    }

    public interface IDatabaseConnection
    {
        object Connection { get; }
        object Transaction { get; }
    }

    public interface IDatabaseOperations
    {
        void SetEncryptionMethods(Func<string, string> encrypt, Func<string, string> decrypt);
        void SetConnection(IDatabaseConnection connection);
        DatabaseOperationResult Select(List<object> dataItems);
        DatabaseOperationResult Insert(List<object> dataItems);
        DatabaseOperationResult Update(List<object> dataItems);
        DatabaseOperationResult Delete(List<object> dataItems);
        List<object> ExtractOperableItems(List<object> objects);
    }

    public class DatabaseOperationResult
    {
        public DatabaseOperationResult(bool success, Exception exception, string sql) { Success = success; Exception = exception; Sql = sql; }
        public bool Success { get; }
        public Exception Exception { get; }
        public string Sql { get; }
    }

    public class PrintParameters
    {
        // The two printer families test different spellings of the same choice, so each pair is one value.
        public enum FormKindEnum { Standard, VariableForm, SameRecipientPerFile = VariableForm }
        public enum PrintTypeEnum { Color, MonochromeBWDraft, VisibleForVision = MonochromeBWDraft }
        public bool IsDraft { get; set; }
        public FormKindEnum FormKind { get; set; }
        public PrintTypeEnum PrintType { get; set; }
        public List<FieldData> DefaultData { get; set; } = new List<FieldData>();
        public float PrePrintedOffset { get; set; }
        public float PrePrintedSizeOffset { get; set; }
    }

    public interface IPrint { System.IO.Stream PrintToPDF(List<object> forms, PrintParameters parameters); }
    public interface IPhysicalPrint { void Print(List<object> forms, PrintParameters parameters); }

    public static class StringExtensions
    {
        public static string Truncate(this string value, int length) => value.Length <= length ? value : value.Substring(0, length);
        public static IEnumerable<List<T>> ChunkBy<T>(this List<T> list, int size) =>
            Enumerable.Range(0, (list.Count + size - 1) / size).Select(i => list.Skip(i * size).Take(size).ToList());
    }
}
