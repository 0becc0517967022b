using System;

namespace MilaLia.Core.Bus
{
    /// <summary>A message passed between parts of the suite, naming where it came from.</summary>
    public abstract class MessageBase
    {
        public string Source { get; private set; }
        public DateTime CreatedOn { get; private set; }

        protected MessageBase(string source)
        {
            Source = source;
            CreatedOn = DateTime.Now;
        }
    }
}
