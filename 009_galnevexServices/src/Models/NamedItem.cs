/*
 * Defines an id-and-name pair that is generic over the id type, a variant that adds a selection
 * flag, and a non-generic form fixed to int ids.
 */
namespace galnevex.Services.Models
{
    public class NamedItem<T>
    {
        /// <summary>
        /// The parameterless constructors leave Id at its default and Name null.
        /// </summary>
        public NamedItem()
        {

        }

        public NamedItem(T id, string name)
        {
            Id = id;
            Name = name;
        }

        public T Id { get; set; }
        public string Name { get; set; }
    }

    public class SelectableNamedItem<T> : NamedItem<T>
    {
        public bool Selected { get; set; }

        public SelectableNamedItem()
        {

        }

        public SelectableNamedItem(T id, string name, bool selected):base(id, name)
        {            
            Selected = selected;
        }
    }

    public class NamedItem : NamedItem<int>
    {
        public NamedItem()
        {

        }

        public NamedItem(int id, string name) : base(id, name)
        {                        
        }
    }
}
