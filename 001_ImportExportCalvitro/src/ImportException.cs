/*
 * Holds one import problem, made of the interface name, the property name and a user-facing
 * message, all fixed at construction.
 */
namespace ImportExport.Calvitro
{
    public class ImportException
    {
        public string TypeName { get; private set; }
        public string PropertyName { get; private set; }
        public string Message { get; private set; }
        public ImportException(string typeName, string propertyName, string message)
        {
            TypeName = typeName;
            PropertyName = propertyName;
            Message = message;
        }
    }
}
