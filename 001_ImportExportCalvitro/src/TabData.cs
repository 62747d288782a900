namespace ImportExport.Calvitro
{
    /// <summary>
    /// One tab of the template: the interface name, its title and its columns.
    /// </summary>
    public class TabData
    {
        public string Name { get; set; }
        public string DisplayName { get; set; }
        public List<ColumnInfo> Columns { get; } = new List<ColumnInfo>();
    }
}
