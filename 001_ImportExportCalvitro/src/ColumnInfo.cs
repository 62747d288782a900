namespace ImportExport.Calvitro
{
    /// <summary>
    /// One property of a tab's interface, as read by TypeToTabData.
    /// </summary>
    public class ColumnInfo
    {
        public string Name { get; set; }
        public string DisplayName { get; set; }
        public string ExampleData { get; set; }
        public Type DataType { get; set; }
        public bool Required { get; set; }
        public bool IsEnum { get; set; }
        public bool ForceUppercase { get; set; }
        public bool ReadOnly { get; set; }
        public int MaxLength { get; set; }
        public List<string> EnumerationValues { get; } = new List<string>();
    }
}
