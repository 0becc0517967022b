// Stand-in for ServiceStack's data annotations (ServiceStack.OrmLite is not served here):
// only the attributes the parts put on their entities.
using System;

namespace ServiceStack.DataAnnotations
{
    /// <summary>Database schema that holds the entity's table.</summary>
    [AttributeUsage(AttributeTargets.Class)]
    public class SchemaAttribute : Attribute
    {
        public string Name { get; set; }
        public SchemaAttribute(string name) { Name = name; }
    }

    /// <summary>Marks the property that identifies a row.</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public class PrimaryKeyAttribute : Attribute { }

    /// <summary>Marks a key whose value the database hands out on insert.</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public class AutoIncrementAttribute : Attribute { }
}
