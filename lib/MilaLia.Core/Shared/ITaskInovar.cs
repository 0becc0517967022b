using System.Collections.Generic;

namespace MilaLia.Core.Shared
{
    /// <summary>A scheduled task of the Inovar applications: the scheduler sets its connections, then runs it.</summary>
    public interface ITaskInovar
    {
        AppItem Application { get; }
        string Description { get; }
        string TaskName { get; }
        void SetupDataConnections(Dictionary<BdItem, string> connections);
        void Run();
    }

    /// <summary>A scheduled task of the Galmelio applications: the scheduler sets its connections, then runs it.</summary>
    public interface ITaskGalmelio
    {
        AppItem Application { get; }
        string Description { get; }
        string TaskName { get; }
        void SetupDataConnections(Dictionary<BdItem, string> connections);
        void Run();
    }
}
